Partial Public Class SalesCallFM
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
        ' The 100 sales call keys of one session (slots 0-99), which f_SetNewKeyID blanks and fills.
        ReDim vp_HistoryCodes(99)
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label200 As System.Windows.Forms.Label
        Dim Label201 As System.Windows.Forms.Label
        Dim Label202 As System.Windows.Forms.Label
        Dim Label203 As System.Windows.Forms.Label
        Dim Label204 As System.Windows.Forms.Label
        Dim Label205 As System.Windows.Forms.Label
        Dim Label206 As System.Windows.Forms.Label
        Dim Label207 As System.Windows.Forms.Label
        Dim Label208 As System.Windows.Forms.Label
        Dim Label209 As System.Windows.Forms.Label
        Dim Label210 As System.Windows.Forms.Label
        Dim Label211 As System.Windows.Forms.Label
        Dim Label212 As System.Windows.Forms.Label
        Dim Label213 As System.Windows.Forms.Label
        Dim Label214 As System.Windows.Forms.Label
        Dim Label215 As System.Windows.Forms.Label
        Dim Label216 As System.Windows.Forms.Label
        Dim Label217 As System.Windows.Forms.Label
        Dim Label218 As System.Windows.Forms.Label
        Dim Label219 As System.Windows.Forms.Label
        Dim Label220 As System.Windows.Forms.Label
        Dim Label221 As System.Windows.Forms.Label
        Dim Label222 As System.Windows.Forms.Label
        Dim Label223 As System.Windows.Forms.Label
        Dim Label224 As System.Windows.Forms.Label
        Dim Label225 As System.Windows.Forms.Label
        Dim Label226 As System.Windows.Forms.Label
        Dim Label227 As System.Windows.Forms.Label
        Dim Label228 As System.Windows.Forms.Label
        Dim Label229 As System.Windows.Forms.Label
        Dim Label230 As System.Windows.Forms.Label
        Dim Label231 As System.Windows.Forms.Label
        Dim Label232 As System.Windows.Forms.Label
        Dim Label233 As System.Windows.Forms.Label
        Dim Label234 As System.Windows.Forms.Label
        Dim Label235 As System.Windows.Forms.Label
        Dim Label236 As System.Windows.Forms.Label
        Dim Label237 As System.Windows.Forms.Label
        Dim Label238 As System.Windows.Forms.Label
        Dim Label239 As System.Windows.Forms.Label
        Dim Label240 As System.Windows.Forms.Label
        Dim Label241 As System.Windows.Forms.Label
        Dim Label242 As System.Windows.Forms.Label
        Dim Label243 As System.Windows.Forms.Label
        Dim Label244 As System.Windows.Forms.Label
        Dim Label245 As System.Windows.Forms.Label
        Dim Label246 As System.Windows.Forms.Label
        Dim Label247 As System.Windows.Forms.Label
        Dim Label248 As System.Windows.Forms.Label
        Dim Label249 As System.Windows.Forms.Label
        Dim Label250 As System.Windows.Forms.Label
        Dim Label251 As System.Windows.Forms.Label
        Dim Label252 As System.Windows.Forms.Label
        Dim Label253 As System.Windows.Forms.Label
        Dim Label254 As System.Windows.Forms.Label
        Dim Label255 As System.Windows.Forms.Label
        Dim Label256 As System.Windows.Forms.Label
        Dim Label257 As System.Windows.Forms.Label
        Dim Label258 As System.Windows.Forms.Label
        Dim Label259 As System.Windows.Forms.Label
        Dim Label260 As System.Windows.Forms.Label
        Dim Label261 As System.Windows.Forms.Label
        Dim Label262 As System.Windows.Forms.Label
        Dim Label263 As System.Windows.Forms.Label
        Dim Label264 As System.Windows.Forms.Label
        Dim Label265 As System.Windows.Forms.Label
        Dim Label266 As System.Windows.Forms.Label
        Dim Label267 As System.Windows.Forms.Label
        Dim Label268 As System.Windows.Forms.Label
        Dim Label269 As System.Windows.Forms.Label
        Dim Label270 As System.Windows.Forms.Label
        Dim Label271 As System.Windows.Forms.Label
        Dim Label272 As System.Windows.Forms.Label
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn5 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn6 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn7 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn8 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn9 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn10 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn11 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn12 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn13 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LoadDataThread1 = New EvmeRel.LoadDataThread(Me.components)
        Me.TabSales = New System.Windows.Forms.TabPage()
        ' For Mono: its AddNew makes the new call current, as Windows does.
        Me.SalesCallTranBindingSource = New EvmeRel.AddNewBindingSource(Me.components)
        Me.SalesCallTranTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.SalesCallTranTableAdapter()
        Me.SalesCallTranDataGridView = New System.Windows.Forms.DataGridView()
        Me.OrdersDataSet = New EvmeRel.OrdersDataSet()
        Me.DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailsTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter()
        Me.TableAdapterManager1 = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        Me.DetailKitTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailKitTableAdapter()
        Me.DetailKitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_TotSalesAmt = New System.Windows.Forms.TextBox()
        Me.m_TotSalesQty = New System.Windows.Forms.TextBox()
        Me.SalesItemNoFilter = New System.Windows.Forms.TextBox()
        Me.SalesCmdSetFilter = New System.Windows.Forms.Button()
        Me.SalesTo_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.SalesFrom_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.DetailsDataGridView = New System.Windows.Forms.DataGridView()
        Me.C_misc4ShipToTextBox = New System.Windows.Forms.TextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.C_misc3ShipToTextBox = New System.Windows.Forms.TextBox()
        Me.C_dteupdatedShipToTextBox = New System.Windows.Forms.TextBox()
        Me.C_misc2ShipToTextBox = New System.Windows.Forms.TextBox()
        Me.C_noteShipToTextBox = New System.Windows.Forms.TextBox()
        Me.C_framerTextBox = New System.Windows.Forms.TextBox()
        Me.C_dteaddedShipToTextBox = New System.Windows.Forms.TextBox()
        Me.C_misc1ShipToTextBox = New System.Windows.Forms.TextBox()
        Me.C_otherTextBox = New System.Windows.Forms.TextBox()
        Me.C_lstsyncShipToTextBox = New System.Windows.Forms.TextBox()
        Me.C_selnameShipToTextBox = New System.Windows.Forms.TextBox()
        Me.C_custnoShipToTextBox = New System.Windows.Forms.TextBox()
        Me.C_shipnoTextBox = New System.Windows.Forms.TextBox()
        Me.SystemDataSet = New EvmeRel.SystemDataSet()
        Me.LookUp1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookUp1TableAdapter = New EvmeRel.SystemDataSetTableAdapters.LookUp1TableAdapter()
        Me.TableAdapterManagerSys = New EvmeRel.SystemDataSetTableAdapters.TableAdapterManager()
        Me.C_misc5ShipToWarehouseComboBox = New System.Windows.Forms.ComboBox()
        Me.C_shipviaComboBox = New System.Windows.Forms.ComboBox()
        Me.C_taxcodeTextBox = New System.Windows.Forms.TextBox()
        Me.C_terrcodeTextBox = New System.Windows.Forms.TextBox()
        Me.C_route5TextBox = New System.Windows.Forms.TextBox()
        Me.C_route4TextBox = New System.Windows.Forms.TextBox()
        Me.C_route3TextBox = New System.Windows.Forms.TextBox()
        Me.C_route2TextBox = New System.Windows.Forms.TextBox()
        Me.C_route1TextBox = New System.Windows.Forms.TextBox()
        Me.C_companyShipToTextBox = New System.Windows.Forms.TextBox()
        Me.C_mobilephoneShipToTextBox = New System.Windows.Forms.TextBox()
        Me.C_locfaxphoneShipToTextBox = New System.Windows.Forms.TextBox()
        Me.C_tolphoneShipToTextBox = New System.Windows.Forms.TextBox()
        Me.C_locphoneShipToTextBox = New System.Windows.Forms.TextBox()
        Me.C_contactShipToTextBox = New System.Windows.Forms.TextBox()
        Me.C_stateShipToTextBox = New System.Windows.Forms.TextBox()
        Me.C_zipShipToTextBox = New System.Windows.Forms.TextBox()
        Me.C_cityShipToTextBox = New System.Windows.Forms.TextBox()
        Me.C_addr4ShipToTextBox = New System.Windows.Forms.TextBox()
        Me.C_addr3ShipToTextBox = New System.Windows.Forms.TextBox()
        Me.C_addr2ShipToTextBox = New System.Windows.Forms.TextBox()
        Me.C_addr1ShipToTextBox = New System.Windows.Forms.TextBox()
        Me.C_activeShipToCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_lcdateTextBox = New System.Windows.Forms.TextBox()
        Me.C_weekincTextBox = New System.Windows.Forms.TextBox()
        Me.C_bushoursTextBox = New System.Windows.Forms.TextBox()
        Me.C_ncdateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.C_managerTextBox = New System.Windows.Forms.TextBox()
        Me.C_ownerTextBox = New System.Windows.Forms.TextBox()
        Me.C_type10CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_type9CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_type8CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_type7CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_type6CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_type5CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_type4CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_type3CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_type2CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_type1CheckBox = New System.Windows.Forms.CheckBox()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape14 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape13 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape12 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn14 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn15 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn16 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn17 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn18 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn19 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn20 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn21 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn22 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn23 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn24 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn25 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn26 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn27 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn28 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn29 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn30 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn31 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn32 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn33 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn34 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn35 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn36 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn37 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn38 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn39 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn40 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn41 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn42 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn43 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabNotes = New System.Windows.Forms.TabPage()
        Me.TabLostSales = New System.Windows.Forms.TabPage()
        Me.C_hotnotesTextBox = New System.Windows.Forms.TextBox()
        Me.HotNoteShipToCmd = New System.Windows.Forms.Button()
        Me.Comt3ShipToCmd = New System.Windows.Forms.Button()
        Me.Comt2ShipToCmd = New System.Windows.Forms.Button()
        Me.Comt1ShipToCmd = New System.Windows.Forms.Button()
        Me.C_comt3TextBox = New System.Windows.Forms.TextBox()
        Me.C_comt2TextBox = New System.Windows.Forms.TextBox()
        Me.C_comt1TextBox = New System.Windows.Forms.TextBox()
        Me.C_fbvendorTextBox = New System.Windows.Forms.TextBox()
        Me.C_mbvendorTextBox = New System.Windows.Forms.TextBox()
        Me.C_glvendorTextBox = New System.Windows.Forms.TextBox()
        Me.C_mdvendorTextBox = New System.Windows.Forms.TextBox()
        Me.eMailShipToCmd = New System.Windows.Forms.Button()
        Me.C_emaillistShipToCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_mailnameShipToTextBox = New System.Windows.Forms.TextBox()
        Me.C_maillistShipToCheckBox = New System.Windows.Forms.CheckBox()
        Me.C_mapcodeTextBox = New System.Windows.Forms.TextBox()
        Me.C_classShipToTextBox = New System.Windows.Forms.TextBox()
        Me.C_websiteShipToTextBox = New System.Windows.Forms.TextBox()
        Me.C_emailShipToTextBox = New System.Windows.Forms.TextBox()
        Me.LostSalesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LostSalesTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.LostSalesTableAdapter()
        Me.LostSalesDataGridView = New System.Windows.Forms.DataGridView()
        Me.m_TotSalesAmtLost = New System.Windows.Forms.TextBox()
        Me.m_TotSalesQtyLost = New System.Windows.Forms.TextBox()
        Me.LostSalesItemNoFilter = New System.Windows.Forms.TextBox()
        Me.LostSalesCmdSetFilter = New System.Windows.Forms.Button()
        Me.LostSalesToDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.LostSalesFromDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn99 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn87 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn98 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn94 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn91 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn92 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn101 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn93 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn95 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn100 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn102 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn103 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn104 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn44 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn105 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn106 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_dteship = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_aloc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_uom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn109 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_SlsCall_warehouseTextBox = New System.Windows.Forms.TextBox()
        Me.C_SlsCall_keyidTextBox = New System.Windows.Forms.TextBox()
        Me.C_SlsCall_terrcodeTextBox = New System.Windows.Forms.TextBox()
        Me.C_SlsCall_salesmanTextBox = New System.Windows.Forms.TextBox()
        Me.C_SlsCall_dtepostedDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.C_SlsCall_shipnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_SlsCall_custnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_SlsCall_note3TextBox = New System.Windows.Forms.TextBox()
        Me.C_SlsCall_note2TextBox = New System.Windows.Forms.TextBox()
        Me.C_SlsCall_note1TextBox = New System.Windows.Forms.TextBox()
        Me.C_SlsCall_note4TextBox = New System.Windows.Forms.TextBox()
        Me.CmdSalesCallNote3 = New System.Windows.Forms.Button()
        Me.CmdSalesCallNote2 = New System.Windows.Forms.Button()
        Me.CmdSalesCallNote1 = New System.Windows.Forms.Button()
        Me.C_donea1CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_donea0CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_donea6CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_donea5CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_donea4CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_donea3CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_donea2CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_donea9CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_donea8CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_donea7CheckBox = New System.Windows.Forms.CheckBox()
        Me.m_SalesCallHeader001 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CmdCancelEdit = New System.Windows.Forms.Button()
        Me.CmdApply = New System.Windows.Forms.Button()
        Me.CmdEdit = New System.Windows.Forms.Button()
        Me.BaseBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.CmdMoveFirstRec = New System.Windows.Forms.ToolStripButton()
        Me.CmdMovePrvRec = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdMoveNextRec = New System.Windows.Forms.ToolStripButton()
        Me.CmdMoveLastRec = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdSaveAll = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdRefresh = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdPrtQue = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.m_TypeIDFilterPhone = New System.Windows.Forms.TextBox()
        Me.m_TypeIDFilterCustNo = New System.Windows.Forms.TextBox()
        Me.m_TypeIDFilterName = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabProFile = New System.Windows.Forms.TabPage()
        Me.TabHistory = New System.Windows.Forms.TabPage()
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.CustomerDataSet = New EvmeRel.CustomerDataSet()
        Me.ShipToBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipToTableAdapter = New EvmeRel.CustomerDataSetTableAdapters.ShipToTableAdapter()
        Me.TableAdapterManager = New EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager()
        Me.ShipToDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.m_SalesCallHeader002 = New System.Windows.Forms.Label()
        Me.C_doneb6CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_doneb5CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_doneb4CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_doneb3CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_doneb2CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_doneb1CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_doneb0CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_doneb7CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_doneb9CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_doneb8CheckBox = New System.Windows.Forms.CheckBox()
        Me.m_SalesCallHeader003 = New System.Windows.Forms.Label()
        Me.C_donec5CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_donec4CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_donec3CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_donec2CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_donec1CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_donec0CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_donec9CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_donec8CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_donec7CheckBox = New System.Windows.Forms.CheckBox()
        Me.C_donec6CheckBox = New System.Windows.Forms.CheckBox()
        Me.CmdSlsCallCancel = New System.Windows.Forms.Button()
        Me.CmdSlsCallApply = New System.Windows.Forms.Button()
        Me.CmdSlsCallNew = New System.Windows.Forms.Button()
        Me.m_TypeIDFilterTerr = New System.Windows.Forms.TextBox()
        Me.m_SalesCallHeader004 = New System.Windows.Forms.Label()
        Label200 = New System.Windows.Forms.Label()
        Label201 = New System.Windows.Forms.Label()
        Label202 = New System.Windows.Forms.Label()
        Label203 = New System.Windows.Forms.Label()
        Label204 = New System.Windows.Forms.Label()
        Label205 = New System.Windows.Forms.Label()
        Label206 = New System.Windows.Forms.Label()
        Label207 = New System.Windows.Forms.Label()
        Label208 = New System.Windows.Forms.Label()
        Label209 = New System.Windows.Forms.Label()
        Label210 = New System.Windows.Forms.Label()
        Label211 = New System.Windows.Forms.Label()
        Label212 = New System.Windows.Forms.Label()
        Label213 = New System.Windows.Forms.Label()
        Label214 = New System.Windows.Forms.Label()
        Label215 = New System.Windows.Forms.Label()
        Label216 = New System.Windows.Forms.Label()
        Label217 = New System.Windows.Forms.Label()
        Label218 = New System.Windows.Forms.Label()
        Label219 = New System.Windows.Forms.Label()
        Label220 = New System.Windows.Forms.Label()
        Label221 = New System.Windows.Forms.Label()
        Label222 = New System.Windows.Forms.Label()
        Label223 = New System.Windows.Forms.Label()
        Label224 = New System.Windows.Forms.Label()
        Label225 = New System.Windows.Forms.Label()
        Label226 = New System.Windows.Forms.Label()
        Label227 = New System.Windows.Forms.Label()
        Label228 = New System.Windows.Forms.Label()
        Label229 = New System.Windows.Forms.Label()
        Label230 = New System.Windows.Forms.Label()
        Label231 = New System.Windows.Forms.Label()
        Label232 = New System.Windows.Forms.Label()
        Label233 = New System.Windows.Forms.Label()
        Label234 = New System.Windows.Forms.Label()
        Label235 = New System.Windows.Forms.Label()
        Label236 = New System.Windows.Forms.Label()
        Label237 = New System.Windows.Forms.Label()
        Label238 = New System.Windows.Forms.Label()
        Label239 = New System.Windows.Forms.Label()
        Label240 = New System.Windows.Forms.Label()
        Label241 = New System.Windows.Forms.Label()
        Label242 = New System.Windows.Forms.Label()
        Label243 = New System.Windows.Forms.Label()
        Label244 = New System.Windows.Forms.Label()
        Label245 = New System.Windows.Forms.Label()
        Label246 = New System.Windows.Forms.Label()
        Label247 = New System.Windows.Forms.Label()
        Label248 = New System.Windows.Forms.Label()
        Label249 = New System.Windows.Forms.Label()
        Label250 = New System.Windows.Forms.Label()
        Label251 = New System.Windows.Forms.Label()
        Label252 = New System.Windows.Forms.Label()
        Label253 = New System.Windows.Forms.Label()
        Label254 = New System.Windows.Forms.Label()
        Label255 = New System.Windows.Forms.Label()
        Label256 = New System.Windows.Forms.Label()
        Label257 = New System.Windows.Forms.Label()
        Label258 = New System.Windows.Forms.Label()
        Label259 = New System.Windows.Forms.Label()
        Label260 = New System.Windows.Forms.Label()
        Label261 = New System.Windows.Forms.Label()
        Label262 = New System.Windows.Forms.Label()
        Label263 = New System.Windows.Forms.Label()
        Label264 = New System.Windows.Forms.Label()
        Label265 = New System.Windows.Forms.Label()
        Label266 = New System.Windows.Forms.Label()
        Label267 = New System.Windows.Forms.Label()
        Label268 = New System.Windows.Forms.Label()
        Label269 = New System.Windows.Forms.Label()
        Label270 = New System.Windows.Forms.Label()
        Label271 = New System.Windows.Forms.Label()
        Label272 = New System.Windows.Forms.Label()
        CType(Me.SalesCallTranBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalesCallTranDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailKitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailsDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUp1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LostSalesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LostSalesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipToBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipToDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaseBindingNavigator.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabProFile.SuspendLayout()
        Me.TabHistory.SuspendLayout()
        Me.TabSales.SuspendLayout()
        Me.TabLostSales.SuspendLayout()
        Me.TabNotes.SuspendLayout()
        Me.SuspendLayout()
        '
        'OrdersDataSet
        '
        Me.OrdersDataSet.DataSetName = "OrdersDataSet"
        Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SystemDataSet
        '
        Me.SystemDataSet.DataSetName = "SystemDataSet"
        Me.SystemDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustomerDataSet
        '
        Me.CustomerDataSet.DataSetName = "CustomerDataSet"
        Me.CustomerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SalesCallTranBindingSource
        '
        Me.SalesCallTranBindingSource.DataMember = "SalesCallTran"
        Me.SalesCallTranBindingSource.DataSource = Me.CustomerDataSet
        '
        'DetailsBindingSource
        '
        Me.DetailsBindingSource.DataMember = "Details"
        Me.DetailsBindingSource.DataSource = Me.OrdersDataSet
        '
        'DetailKitBindingSource
        '
        Me.DetailKitBindingSource.DataMember = "DetailKit"
        Me.DetailKitBindingSource.DataSource = Me.OrdersDataSet
        '
        'LookUp1BindingSource
        '
        Me.LookUp1BindingSource.DataMember = "LookUp1"
        Me.LookUp1BindingSource.DataSource = Me.SystemDataSet
        Me.LookUp1BindingSource.Filter = "c_active = True and c_typeid = '03' and c_level = '2'"
        '
        'LostSalesBindingSource
        '
        Me.LostSalesBindingSource.DataMember = "LostSales"
        Me.LostSalesBindingSource.DataSource = Me.OrdersDataSet
        '
        'ShipToBindingSource
        '
        Me.ShipToBindingSource.DataMember = "ShipTo"
        Me.ShipToBindingSource.DataSource = Me.CustomerDataSet
        '
        'BaseBindingNavigator
        '
        Me.BaseBindingNavigator.AddNewItem = Nothing
        Me.BaseBindingNavigator.BindingSource = Me.ShipToBindingSource
        Me.BaseBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BaseBindingNavigator.DeleteItem = Nothing
        Me.BaseBindingNavigator.Dock = System.Windows.Forms.DockStyle.Top
        Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdMoveFirstRec, Me.CmdMovePrvRec, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.CmdMoveNextRec, Me.CmdMoveLastRec, Me.BindingNavigatorSeparator2, Me.CmdSaveAll, Me.ToolStripSeparator1, Me.CmdRefresh, Me.ToolStripSeparator4, Me.CmdPrtQue, Me.ToolStripSeparator5})
        Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.BaseBindingNavigator.MoveFirstItem = Me.CmdMoveFirstRec
        Me.BaseBindingNavigator.MoveLastItem = Me.CmdMoveLastRec
        Me.BaseBindingNavigator.MoveNextItem = Me.CmdMoveNextRec
        Me.BaseBindingNavigator.MovePreviousItem = Me.CmdMovePrvRec
        Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
        Me.BaseBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BaseBindingNavigator.Size = New System.Drawing.Size(1000, 25)
        Me.BaseBindingNavigator.TabIndex = 0
        '
        'CmdMoveFirstRec
        '
        Me.CmdMoveFirstRec.Name = "CmdMoveFirstRec"
        Me.CmdMoveFirstRec.Text = "Move first"
        Me.CmdMoveFirstRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        '
        'CmdMovePrvRec
        '
        Me.CmdMovePrvRec.Name = "CmdMovePrvRec"
        Me.CmdMovePrvRec.Text = "Move previous"
        Me.CmdMovePrvRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "of {0}"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        '
        'CmdMoveNextRec
        '
        Me.CmdMoveNextRec.Name = "CmdMoveNextRec"
        Me.CmdMoveNextRec.Text = "Move next"
        Me.CmdMoveNextRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        '
        'CmdMoveLastRec
        '
        Me.CmdMoveLastRec.Name = "CmdMoveLastRec"
        Me.CmdMoveLastRec.Text = "Move last"
        Me.CmdMoveLastRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        '
        'CmdSaveAll
        '
        Me.CmdSaveAll.Name = "CmdSaveAll"
        Me.CmdSaveAll.Text = "Save"
        Me.CmdSaveAll.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'CmdRefresh
        '
        Me.CmdRefresh.Name = "CmdRefresh"
        Me.CmdRefresh.Text = "Refresh"
        Me.CmdRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'CmdPrtQue
        '
        Me.CmdPrtQue.Name = "CmdPrtQue"
        Me.CmdPrtQue.Text = "Print Call Sheet"
        Me.CmdPrtQue.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        '
        'ShipToDataGridView
        '
        Me.ShipToDataGridView.AllowUserToAddRows = False
        Me.ShipToDataGridView.AllowUserToDeleteRows = False
        Me.ShipToDataGridView.AutoGenerateColumns = False
        Me.ShipToDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ShipToDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn49, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewCheckBoxColumn4, Me.DataGridViewCheckBoxColumn5, Me.DataGridViewCheckBoxColumn6, Me.DataGridViewCheckBoxColumn7, Me.DataGridViewCheckBoxColumn8, Me.DataGridViewCheckBoxColumn9, Me.DataGridViewCheckBoxColumn10, Me.DataGridViewCheckBoxColumn11, Me.DataGridViewCheckBoxColumn12, Me.DataGridViewCheckBoxColumn13, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55})
        Me.ShipToDataGridView.DataSource = Me.ShipToBindingSource
        Me.ShipToDataGridView.ReadOnly = True
        Me.ShipToDataGridView.Location = New System.Drawing.Point(12, 82)
        Me.ShipToDataGridView.Name = "ShipToDataGridView"
        Me.ShipToDataGridView.Size = New System.Drawing.Size(976, 150)
        Me.ShipToDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "c_shipno"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Ship #"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "c_custno"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Cust #"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "c_company"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Company"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "c_addr1"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Addr1"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "c_addr2"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Addr2"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "c_addr3"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Addr3"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "c_addr4"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Addr4"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "c_city"
        Me.DataGridViewTextBoxColumn8.HeaderText = "City"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "c_state"
        Me.DataGridViewTextBoxColumn9.HeaderText = "State"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "c_zip"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Zip"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "c_contact"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Contact"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "c_locphone"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Phone"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "c_tolphone"
        Me.DataGridViewTextBoxColumn13.HeaderText = "Tolphone"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "c_locfaxphone"
        Me.DataGridViewTextBoxColumn14.HeaderText = "Locfaxphone"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "c_mobilephone"
        Me.DataGridViewTextBoxColumn15.HeaderText = "Mobilephone"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "c_website"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Website"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "c_email"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Email"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "c_comt1"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Comt1"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "c_comt2"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Comt2"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "c_comt3"
        Me.DataGridViewTextBoxColumn20.HeaderText = "Comt3"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "c_class"
        Me.DataGridViewTextBoxColumn21.HeaderText = "Class"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "c_hotnotes"
        Me.DataGridViewTextBoxColumn22.HeaderText = "Hotnotes"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "c_dteadded"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Dteadded"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "c_dteupdated"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Dteupdated"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "c_selname"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Selname"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "c_active"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Active"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "c_route1"
        Me.DataGridViewTextBoxColumn26.HeaderText = "Route1"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "c_route2"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Route2"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "c_route3"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Route3"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "c_route4"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Route4"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "c_route5"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Route5"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "c_terrcode"
        Me.DataGridViewTextBoxColumn31.HeaderText = "Territory"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "c_taxcode"
        Me.DataGridViewTextBoxColumn32.HeaderText = "Taxcode"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "c_shipvia"
        Me.DataGridViewTextBoxColumn33.HeaderText = "Shipvia"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "c_owner"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Owner"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "c_manager"
        Me.DataGridViewTextBoxColumn35.HeaderText = "Manager"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "c_framer"
        Me.DataGridViewTextBoxColumn36.HeaderText = "Framer"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "c_other"
        Me.DataGridViewTextBoxColumn37.HeaderText = "Other"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "c_bushours"
        Me.DataGridViewTextBoxColumn38.HeaderText = "Bushours"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "c_note"
        Me.DataGridViewTextBoxColumn39.HeaderText = "Note"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "c_weekinc"
        Me.DataGridViewTextBoxColumn40.HeaderText = "Weekinc"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "c_ncdate"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Ncdate"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "c_lcdate"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Lcdate"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "c_mapcode"
        Me.DataGridViewTextBoxColumn43.HeaderText = "Mapcode"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "c_misc1"
        Me.DataGridViewTextBoxColumn44.HeaderText = "Misc1"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "c_misc2"
        Me.DataGridViewTextBoxColumn45.HeaderText = "Misc2"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "c_misc3"
        Me.DataGridViewTextBoxColumn46.HeaderText = "Misc3"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "c_misc4"
        Me.DataGridViewTextBoxColumn47.HeaderText = "Misc4"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "c_misc5"
        Me.DataGridViewTextBoxColumn48.HeaderText = "Misc5"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "c_maillist"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Maillist"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "c_mailname"
        Me.DataGridViewTextBoxColumn49.HeaderText = "Mailname"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "c_emaillist"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "Emaillist"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        Me.DataGridViewCheckBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "c_mdvendor"
        Me.DataGridViewTextBoxColumn50.HeaderText = "Mdvendor"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "c_glvendor"
        Me.DataGridViewTextBoxColumn51.HeaderText = "Glvendor"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "c_mbvendor"
        Me.DataGridViewTextBoxColumn52.HeaderText = "Mbvendor"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.ReadOnly = True
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "c_fbvendor"
        Me.DataGridViewTextBoxColumn53.HeaderText = "Fbvendor"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "c_type1"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "Type1"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        Me.DataGridViewCheckBoxColumn4.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn5
        '
        Me.DataGridViewCheckBoxColumn5.DataPropertyName = "c_type2"
        Me.DataGridViewCheckBoxColumn5.HeaderText = "Type2"
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        Me.DataGridViewCheckBoxColumn5.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn6
        '
        Me.DataGridViewCheckBoxColumn6.DataPropertyName = "c_type3"
        Me.DataGridViewCheckBoxColumn6.HeaderText = "Type3"
        Me.DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6"
        Me.DataGridViewCheckBoxColumn6.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn7
        '
        Me.DataGridViewCheckBoxColumn7.DataPropertyName = "c_type4"
        Me.DataGridViewCheckBoxColumn7.HeaderText = "Type4"
        Me.DataGridViewCheckBoxColumn7.Name = "DataGridViewCheckBoxColumn7"
        Me.DataGridViewCheckBoxColumn7.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn8
        '
        Me.DataGridViewCheckBoxColumn8.DataPropertyName = "c_type5"
        Me.DataGridViewCheckBoxColumn8.HeaderText = "Type5"
        Me.DataGridViewCheckBoxColumn8.Name = "DataGridViewCheckBoxColumn8"
        Me.DataGridViewCheckBoxColumn8.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn9
        '
        Me.DataGridViewCheckBoxColumn9.DataPropertyName = "c_type6"
        Me.DataGridViewCheckBoxColumn9.HeaderText = "Type6"
        Me.DataGridViewCheckBoxColumn9.Name = "DataGridViewCheckBoxColumn9"
        Me.DataGridViewCheckBoxColumn9.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn10
        '
        Me.DataGridViewCheckBoxColumn10.DataPropertyName = "c_type7"
        Me.DataGridViewCheckBoxColumn10.HeaderText = "Type7"
        Me.DataGridViewCheckBoxColumn10.Name = "DataGridViewCheckBoxColumn10"
        Me.DataGridViewCheckBoxColumn10.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn11
        '
        Me.DataGridViewCheckBoxColumn11.DataPropertyName = "c_type8"
        Me.DataGridViewCheckBoxColumn11.HeaderText = "Type8"
        Me.DataGridViewCheckBoxColumn11.Name = "DataGridViewCheckBoxColumn11"
        Me.DataGridViewCheckBoxColumn11.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn12
        '
        Me.DataGridViewCheckBoxColumn12.DataPropertyName = "c_type9"
        Me.DataGridViewCheckBoxColumn12.HeaderText = "Type9"
        Me.DataGridViewCheckBoxColumn12.Name = "DataGridViewCheckBoxColumn12"
        Me.DataGridViewCheckBoxColumn12.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn13
        '
        Me.DataGridViewCheckBoxColumn13.DataPropertyName = "c_type10"
        Me.DataGridViewCheckBoxColumn13.HeaderText = "Type10"
        Me.DataGridViewCheckBoxColumn13.Name = "DataGridViewCheckBoxColumn13"
        Me.DataGridViewCheckBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "c_lstsync"
        Me.DataGridViewTextBoxColumn54.HeaderText = "Lstsync"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.ReadOnly = True
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "c_crdalert"
        Me.DataGridViewTextBoxColumn55.HeaderText = "Crdalert"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        '
        'SalesCallTranDataGridView
        '
        Me.SalesCallTranDataGridView.AllowUserToAddRows = False
        Me.SalesCallTranDataGridView.AllowUserToDeleteRows = False
        Me.SalesCallTranDataGridView.AutoGenerateColumns = False
        Me.SalesCallTranDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SalesCallTranDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewCheckBoxColumn14, Me.DataGridViewCheckBoxColumn15, Me.DataGridViewCheckBoxColumn16, Me.DataGridViewCheckBoxColumn17, Me.DataGridViewCheckBoxColumn18, Me.DataGridViewCheckBoxColumn19, Me.DataGridViewCheckBoxColumn20, Me.DataGridViewCheckBoxColumn21, Me.DataGridViewCheckBoxColumn22, Me.DataGridViewCheckBoxColumn23, Me.DataGridViewCheckBoxColumn24, Me.DataGridViewCheckBoxColumn25, Me.DataGridViewCheckBoxColumn26, Me.DataGridViewCheckBoxColumn27, Me.DataGridViewCheckBoxColumn28, Me.DataGridViewCheckBoxColumn29, Me.DataGridViewCheckBoxColumn30, Me.DataGridViewCheckBoxColumn31, Me.DataGridViewCheckBoxColumn32, Me.DataGridViewCheckBoxColumn33, Me.DataGridViewCheckBoxColumn34, Me.DataGridViewCheckBoxColumn35, Me.DataGridViewCheckBoxColumn36, Me.DataGridViewCheckBoxColumn37, Me.DataGridViewCheckBoxColumn38, Me.DataGridViewCheckBoxColumn39, Me.DataGridViewCheckBoxColumn40, Me.DataGridViewCheckBoxColumn41, Me.DataGridViewCheckBoxColumn42, Me.DataGridViewCheckBoxColumn43})
        Me.SalesCallTranDataGridView.DataSource = Me.SalesCallTranBindingSource
        Me.SalesCallTranDataGridView.ReadOnly = True
        Me.SalesCallTranDataGridView.Location = New System.Drawing.Point(6, 6)
        Me.SalesCallTranDataGridView.Name = "SalesCallTranDataGridView"
        Me.SalesCallTranDataGridView.Size = New System.Drawing.Size(956, 120)
        Me.SalesCallTranDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "c_keyid"
        Me.DataGridViewTextBoxColumn55.HeaderText = "Key"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "c_dteposted"
        Me.DataGridViewTextBoxColumn56.HeaderText = "Posted"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "c_salesman"
        Me.DataGridViewTextBoxColumn57.HeaderText = "Salesman"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.ReadOnly = True
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "c_terrcode"
        Me.DataGridViewTextBoxColumn58.HeaderText = "Territory"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "c_note1"
        Me.DataGridViewTextBoxColumn59.HeaderText = "Note1"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.ReadOnly = True
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "c_note2"
        Me.DataGridViewTextBoxColumn60.HeaderText = "Note2"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.ReadOnly = True
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "c_note3"
        Me.DataGridViewTextBoxColumn61.HeaderText = "Note3"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.ReadOnly = True
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "c_note4"
        Me.DataGridViewTextBoxColumn62.HeaderText = "Note4"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.ReadOnly = True
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "c_custno"
        Me.DataGridViewTextBoxColumn63.HeaderText = "Cust #"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        Me.DataGridViewTextBoxColumn63.ReadOnly = True
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "c_shipno"
        Me.DataGridViewTextBoxColumn64.HeaderText = "Ship #"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        Me.DataGridViewTextBoxColumn64.ReadOnly = True
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "c_warehouse"
        Me.DataGridViewTextBoxColumn65.HeaderText = "Warehouse"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        Me.DataGridViewTextBoxColumn65.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn14
        '
        Me.DataGridViewCheckBoxColumn14.DataPropertyName = "c_donea0"
        Me.DataGridViewCheckBoxColumn14.HeaderText = "Donea0"
        Me.DataGridViewCheckBoxColumn14.Name = "DataGridViewCheckBoxColumn14"
        Me.DataGridViewCheckBoxColumn14.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn15
        '
        Me.DataGridViewCheckBoxColumn15.DataPropertyName = "c_donea1"
        Me.DataGridViewCheckBoxColumn15.HeaderText = "Donea1"
        Me.DataGridViewCheckBoxColumn15.Name = "DataGridViewCheckBoxColumn15"
        Me.DataGridViewCheckBoxColumn15.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn16
        '
        Me.DataGridViewCheckBoxColumn16.DataPropertyName = "c_donea2"
        Me.DataGridViewCheckBoxColumn16.HeaderText = "Donea2"
        Me.DataGridViewCheckBoxColumn16.Name = "DataGridViewCheckBoxColumn16"
        Me.DataGridViewCheckBoxColumn16.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn17
        '
        Me.DataGridViewCheckBoxColumn17.DataPropertyName = "c_donea3"
        Me.DataGridViewCheckBoxColumn17.HeaderText = "Donea3"
        Me.DataGridViewCheckBoxColumn17.Name = "DataGridViewCheckBoxColumn17"
        Me.DataGridViewCheckBoxColumn17.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn18
        '
        Me.DataGridViewCheckBoxColumn18.DataPropertyName = "c_donea4"
        Me.DataGridViewCheckBoxColumn18.HeaderText = "Donea4"
        Me.DataGridViewCheckBoxColumn18.Name = "DataGridViewCheckBoxColumn18"
        Me.DataGridViewCheckBoxColumn18.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn19
        '
        Me.DataGridViewCheckBoxColumn19.DataPropertyName = "c_donea5"
        Me.DataGridViewCheckBoxColumn19.HeaderText = "Donea5"
        Me.DataGridViewCheckBoxColumn19.Name = "DataGridViewCheckBoxColumn19"
        Me.DataGridViewCheckBoxColumn19.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn20
        '
        Me.DataGridViewCheckBoxColumn20.DataPropertyName = "c_donea6"
        Me.DataGridViewCheckBoxColumn20.HeaderText = "Donea6"
        Me.DataGridViewCheckBoxColumn20.Name = "DataGridViewCheckBoxColumn20"
        Me.DataGridViewCheckBoxColumn20.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn21
        '
        Me.DataGridViewCheckBoxColumn21.DataPropertyName = "c_donea7"
        Me.DataGridViewCheckBoxColumn21.HeaderText = "Donea7"
        Me.DataGridViewCheckBoxColumn21.Name = "DataGridViewCheckBoxColumn21"
        Me.DataGridViewCheckBoxColumn21.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn22
        '
        Me.DataGridViewCheckBoxColumn22.DataPropertyName = "c_donea8"
        Me.DataGridViewCheckBoxColumn22.HeaderText = "Donea8"
        Me.DataGridViewCheckBoxColumn22.Name = "DataGridViewCheckBoxColumn22"
        Me.DataGridViewCheckBoxColumn22.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn23
        '
        Me.DataGridViewCheckBoxColumn23.DataPropertyName = "c_donea9"
        Me.DataGridViewCheckBoxColumn23.HeaderText = "Donea9"
        Me.DataGridViewCheckBoxColumn23.Name = "DataGridViewCheckBoxColumn23"
        Me.DataGridViewCheckBoxColumn23.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn24
        '
        Me.DataGridViewCheckBoxColumn24.DataPropertyName = "c_doneb0"
        Me.DataGridViewCheckBoxColumn24.HeaderText = "Doneb0"
        Me.DataGridViewCheckBoxColumn24.Name = "DataGridViewCheckBoxColumn24"
        Me.DataGridViewCheckBoxColumn24.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn25
        '
        Me.DataGridViewCheckBoxColumn25.DataPropertyName = "c_doneb1"
        Me.DataGridViewCheckBoxColumn25.HeaderText = "Doneb1"
        Me.DataGridViewCheckBoxColumn25.Name = "DataGridViewCheckBoxColumn25"
        Me.DataGridViewCheckBoxColumn25.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn26
        '
        Me.DataGridViewCheckBoxColumn26.DataPropertyName = "c_doneb2"
        Me.DataGridViewCheckBoxColumn26.HeaderText = "Doneb2"
        Me.DataGridViewCheckBoxColumn26.Name = "DataGridViewCheckBoxColumn26"
        Me.DataGridViewCheckBoxColumn26.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn27
        '
        Me.DataGridViewCheckBoxColumn27.DataPropertyName = "c_doneb3"
        Me.DataGridViewCheckBoxColumn27.HeaderText = "Doneb3"
        Me.DataGridViewCheckBoxColumn27.Name = "DataGridViewCheckBoxColumn27"
        Me.DataGridViewCheckBoxColumn27.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn28
        '
        Me.DataGridViewCheckBoxColumn28.DataPropertyName = "c_doneb4"
        Me.DataGridViewCheckBoxColumn28.HeaderText = "Doneb4"
        Me.DataGridViewCheckBoxColumn28.Name = "DataGridViewCheckBoxColumn28"
        Me.DataGridViewCheckBoxColumn28.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn29
        '
        Me.DataGridViewCheckBoxColumn29.DataPropertyName = "c_doneb5"
        Me.DataGridViewCheckBoxColumn29.HeaderText = "Doneb5"
        Me.DataGridViewCheckBoxColumn29.Name = "DataGridViewCheckBoxColumn29"
        Me.DataGridViewCheckBoxColumn29.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn30
        '
        Me.DataGridViewCheckBoxColumn30.DataPropertyName = "c_doneb6"
        Me.DataGridViewCheckBoxColumn30.HeaderText = "Doneb6"
        Me.DataGridViewCheckBoxColumn30.Name = "DataGridViewCheckBoxColumn30"
        Me.DataGridViewCheckBoxColumn30.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn31
        '
        Me.DataGridViewCheckBoxColumn31.DataPropertyName = "c_doneb7"
        Me.DataGridViewCheckBoxColumn31.HeaderText = "Doneb7"
        Me.DataGridViewCheckBoxColumn31.Name = "DataGridViewCheckBoxColumn31"
        Me.DataGridViewCheckBoxColumn31.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn32
        '
        Me.DataGridViewCheckBoxColumn32.DataPropertyName = "c_doneb8"
        Me.DataGridViewCheckBoxColumn32.HeaderText = "Doneb8"
        Me.DataGridViewCheckBoxColumn32.Name = "DataGridViewCheckBoxColumn32"
        Me.DataGridViewCheckBoxColumn32.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn33
        '
        Me.DataGridViewCheckBoxColumn33.DataPropertyName = "c_doneb9"
        Me.DataGridViewCheckBoxColumn33.HeaderText = "Doneb9"
        Me.DataGridViewCheckBoxColumn33.Name = "DataGridViewCheckBoxColumn33"
        Me.DataGridViewCheckBoxColumn33.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn34
        '
        Me.DataGridViewCheckBoxColumn34.DataPropertyName = "c_donec0"
        Me.DataGridViewCheckBoxColumn34.HeaderText = "Donec0"
        Me.DataGridViewCheckBoxColumn34.Name = "DataGridViewCheckBoxColumn34"
        Me.DataGridViewCheckBoxColumn34.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn35
        '
        Me.DataGridViewCheckBoxColumn35.DataPropertyName = "c_donec1"
        Me.DataGridViewCheckBoxColumn35.HeaderText = "Donec1"
        Me.DataGridViewCheckBoxColumn35.Name = "DataGridViewCheckBoxColumn35"
        Me.DataGridViewCheckBoxColumn35.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn36
        '
        Me.DataGridViewCheckBoxColumn36.DataPropertyName = "c_donec2"
        Me.DataGridViewCheckBoxColumn36.HeaderText = "Donec2"
        Me.DataGridViewCheckBoxColumn36.Name = "DataGridViewCheckBoxColumn36"
        Me.DataGridViewCheckBoxColumn36.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn37
        '
        Me.DataGridViewCheckBoxColumn37.DataPropertyName = "c_donec3"
        Me.DataGridViewCheckBoxColumn37.HeaderText = "Donec3"
        Me.DataGridViewCheckBoxColumn37.Name = "DataGridViewCheckBoxColumn37"
        Me.DataGridViewCheckBoxColumn37.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn38
        '
        Me.DataGridViewCheckBoxColumn38.DataPropertyName = "c_donec4"
        Me.DataGridViewCheckBoxColumn38.HeaderText = "Donec4"
        Me.DataGridViewCheckBoxColumn38.Name = "DataGridViewCheckBoxColumn38"
        Me.DataGridViewCheckBoxColumn38.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn39
        '
        Me.DataGridViewCheckBoxColumn39.DataPropertyName = "c_donec5"
        Me.DataGridViewCheckBoxColumn39.HeaderText = "Donec5"
        Me.DataGridViewCheckBoxColumn39.Name = "DataGridViewCheckBoxColumn39"
        Me.DataGridViewCheckBoxColumn39.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn40
        '
        Me.DataGridViewCheckBoxColumn40.DataPropertyName = "c_donec6"
        Me.DataGridViewCheckBoxColumn40.HeaderText = "Donec6"
        Me.DataGridViewCheckBoxColumn40.Name = "DataGridViewCheckBoxColumn40"
        Me.DataGridViewCheckBoxColumn40.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn41
        '
        Me.DataGridViewCheckBoxColumn41.DataPropertyName = "c_donec7"
        Me.DataGridViewCheckBoxColumn41.HeaderText = "Donec7"
        Me.DataGridViewCheckBoxColumn41.Name = "DataGridViewCheckBoxColumn41"
        Me.DataGridViewCheckBoxColumn41.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn42
        '
        Me.DataGridViewCheckBoxColumn42.DataPropertyName = "c_donec8"
        Me.DataGridViewCheckBoxColumn42.HeaderText = "Donec8"
        Me.DataGridViewCheckBoxColumn42.Name = "DataGridViewCheckBoxColumn42"
        Me.DataGridViewCheckBoxColumn42.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn43
        '
        Me.DataGridViewCheckBoxColumn43.DataPropertyName = "c_donec9"
        Me.DataGridViewCheckBoxColumn43.HeaderText = "Donec9"
        Me.DataGridViewCheckBoxColumn43.Name = "DataGridViewCheckBoxColumn43"
        Me.DataGridViewCheckBoxColumn43.ReadOnly = True
        '
        'DetailsDataGridView
        '
        Me.DetailsDataGridView.AllowUserToAddRows = False
        Me.DetailsDataGridView.AllowUserToDeleteRows = False
        Me.DetailsDataGridView.AutoGenerateColumns = False
        Me.DetailsDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DetailsDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn66, Me.c_dteship, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn69, Me.c_aloc, Me.DataGridViewTextBoxColumn78, Me.c_uom, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81})
        Me.DetailsDataGridView.DataSource = Me.DetailsBindingSource
        Me.DetailsDataGridView.ReadOnly = True
        Me.DetailsDataGridView.Location = New System.Drawing.Point(6, 36)
        Me.DetailsDataGridView.Name = "DetailsDataGridView"
        Me.DetailsDataGridView.Size = New System.Drawing.Size(956, 340)
        Me.DetailsDataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "c_invno"
        Me.DataGridViewTextBoxColumn66.HeaderText = "Invoice #"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        Me.DataGridViewTextBoxColumn66.ReadOnly = True
        '
        'c_dteship
        '
        Me.c_dteship.DataPropertyName = "c_dteship"
        Me.c_dteship.HeaderText = "Ship Date"
        Me.c_dteship.Name = "c_dteship"
        Me.c_dteship.ReadOnly = True
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "c_itemno"
        Me.DataGridViewTextBoxColumn67.HeaderText = "Item #"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        Me.DataGridViewTextBoxColumn67.ReadOnly = True
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "c_descrip"
        Me.DataGridViewTextBoxColumn68.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        Me.DataGridViewTextBoxColumn68.ReadOnly = True
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "c_qtyord"
        Me.DataGridViewTextBoxColumn73.HeaderText = "Qtyord"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        Me.DataGridViewTextBoxColumn73.ReadOnly = True
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "c_qtyship"
        Me.DataGridViewTextBoxColumn69.HeaderText = "Qty Shipped"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        Me.DataGridViewTextBoxColumn69.ReadOnly = True
        '
        'c_aloc
        '
        Me.c_aloc.DataPropertyName = "c_aloc"
        Me.c_aloc.HeaderText = "Aloc"
        Me.c_aloc.Name = "c_aloc"
        Me.c_aloc.ReadOnly = True
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "c_runitprice"
        Me.DataGridViewTextBoxColumn78.HeaderText = "Runitprice"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        Me.DataGridViewTextBoxColumn78.ReadOnly = True
        '
        'c_uom
        '
        Me.c_uom.DataPropertyName = "c_uom"
        Me.c_uom.HeaderText = "Uom"
        Me.c_uom.Name = "c_uom"
        Me.c_uom.ReadOnly = True
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "c_totsale"
        Me.DataGridViewTextBoxColumn79.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        Me.DataGridViewTextBoxColumn79.ReadOnly = True
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "c_custno"
        Me.DataGridViewTextBoxColumn70.HeaderText = "Cust #"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        Me.DataGridViewTextBoxColumn70.ReadOnly = True
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "c_shipno"
        Me.DataGridViewTextBoxColumn71.HeaderText = "Ship #"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        Me.DataGridViewTextBoxColumn71.ReadOnly = True
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "c_statcode"
        Me.DataGridViewTextBoxColumn72.HeaderText = "Statcode"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        Me.DataGridViewTextBoxColumn72.ReadOnly = True
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "c_typeorder"
        Me.DataGridViewTextBoxColumn74.HeaderText = "Typeorder"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        Me.DataGridViewTextBoxColumn74.ReadOnly = True
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "c_warehouse"
        Me.DataGridViewTextBoxColumn75.HeaderText = "Warehouse"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        Me.DataGridViewTextBoxColumn75.ReadOnly = True
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "c_keyid"
        Me.DataGridViewTextBoxColumn76.HeaderText = "Key"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        Me.DataGridViewTextBoxColumn76.ReadOnly = True
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "c_disc"
        Me.DataGridViewTextBoxColumn77.HeaderText = "Disc"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        Me.DataGridViewTextBoxColumn77.ReadOnly = True
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "c_funitprice"
        Me.DataGridViewTextBoxColumn80.HeaderText = "Funitprice"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        Me.DataGridViewTextBoxColumn80.ReadOnly = True
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "c_subtotal"
        Me.DataGridViewTextBoxColumn81.HeaderText = "Subtotal"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        Me.DataGridViewTextBoxColumn81.ReadOnly = True
        '
        'LostSalesDataGridView
        '
        Me.LostSalesDataGridView.AllowUserToAddRows = False
        Me.LostSalesDataGridView.AllowUserToDeleteRows = False
        Me.LostSalesDataGridView.AutoGenerateColumns = False
        Me.LostSalesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LostSalesDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn82, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87, Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96, Me.DataGridViewTextBoxColumn97, Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn99, Me.DataGridViewTextBoxColumn100, Me.DataGridViewTextBoxColumn101, Me.DataGridViewTextBoxColumn102, Me.DataGridViewTextBoxColumn103, Me.DataGridViewTextBoxColumn104, Me.DataGridViewTextBoxColumn105, Me.DataGridViewTextBoxColumn106, Me.DataGridViewTextBoxColumn109, Me.DataGridViewCheckBoxColumn44})
        Me.LostSalesDataGridView.DataSource = Me.LostSalesBindingSource
        Me.LostSalesDataGridView.ReadOnly = True
        Me.LostSalesDataGridView.Location = New System.Drawing.Point(6, 36)
        Me.LostSalesDataGridView.Name = "LostSalesDataGridView"
        Me.LostSalesDataGridView.Size = New System.Drawing.Size(956, 340)
        Me.LostSalesDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "c_invno"
        Me.DataGridViewTextBoxColumn82.HeaderText = "Invoice #"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        Me.DataGridViewTextBoxColumn82.ReadOnly = True
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "c_custno"
        Me.DataGridViewTextBoxColumn83.HeaderText = "Cust #"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        Me.DataGridViewTextBoxColumn83.ReadOnly = True
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "c_shipno"
        Me.DataGridViewTextBoxColumn84.HeaderText = "Ship #"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn84.ReadOnly = True
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "c_warehouse"
        Me.DataGridViewTextBoxColumn85.HeaderText = "Warehouse"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        Me.DataGridViewTextBoxColumn85.ReadOnly = True
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "c_itemno"
        Me.DataGridViewTextBoxColumn86.HeaderText = "Item #"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        Me.DataGridViewTextBoxColumn86.ReadOnly = True
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "c_descrip"
        Me.DataGridViewTextBoxColumn87.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        Me.DataGridViewTextBoxColumn87.ReadOnly = True
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "c_qtyord"
        Me.DataGridViewTextBoxColumn88.HeaderText = "Qtyord"
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        Me.DataGridViewTextBoxColumn88.ReadOnly = True
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "c_qtyship"
        Me.DataGridViewTextBoxColumn89.HeaderText = "Qty Shipped"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        Me.DataGridViewTextBoxColumn89.ReadOnly = True
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "c_qtylost"
        Me.DataGridViewTextBoxColumn90.HeaderText = "Qty Lost"
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        Me.DataGridViewTextBoxColumn90.ReadOnly = True
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "c_uom"
        Me.DataGridViewTextBoxColumn91.HeaderText = "Uom"
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        Me.DataGridViewTextBoxColumn91.ReadOnly = True
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "c_runitprice"
        Me.DataGridViewTextBoxColumn92.HeaderText = "Runitprice"
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        Me.DataGridViewTextBoxColumn92.ReadOnly = True
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.DataPropertyName = "c_totprice"
        Me.DataGridViewTextBoxColumn93.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        Me.DataGridViewTextBoxColumn93.ReadOnly = True
        '
        'DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.DataPropertyName = "c_dtelost"
        Me.DataGridViewTextBoxColumn94.HeaderText = "Lost Date"
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        Me.DataGridViewTextBoxColumn94.ReadOnly = True
        '
        'DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.DataPropertyName = "c_reason"
        Me.DataGridViewTextBoxColumn95.HeaderText = "Reason"
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        Me.DataGridViewTextBoxColumn95.ReadOnly = True
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "c_chopsize"
        Me.DataGridViewTextBoxColumn96.HeaderText = "Chopsize"
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        Me.DataGridViewTextBoxColumn96.ReadOnly = True
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.DataPropertyName = "c_footage2"
        Me.DataGridViewTextBoxColumn97.HeaderText = "Footage2"
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        Me.DataGridViewTextBoxColumn97.ReadOnly = True
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.DataPropertyName = "c_class"
        Me.DataGridViewTextBoxColumn98.HeaderText = "Class"
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        Me.DataGridViewTextBoxColumn98.ReadOnly = True
        '
        'DataGridViewTextBoxColumn99
        '
        Me.DataGridViewTextBoxColumn99.DataPropertyName = "c_type"
        Me.DataGridViewTextBoxColumn99.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        Me.DataGridViewTextBoxColumn99.ReadOnly = True
        '
        'DataGridViewTextBoxColumn100
        '
        Me.DataGridViewTextBoxColumn100.DataPropertyName = "c_typesale"
        Me.DataGridViewTextBoxColumn100.HeaderText = "Typesale"
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        Me.DataGridViewTextBoxColumn100.ReadOnly = True
        '
        'DataGridViewTextBoxColumn101
        '
        Me.DataGridViewTextBoxColumn101.DataPropertyName = "c_typeorder"
        Me.DataGridViewTextBoxColumn101.HeaderText = "Typeorder"
        Me.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101"
        Me.DataGridViewTextBoxColumn101.ReadOnly = True
        '
        'DataGridViewTextBoxColumn102
        '
        Me.DataGridViewTextBoxColumn102.DataPropertyName = "c_funitprice"
        Me.DataGridViewTextBoxColumn102.HeaderText = "Funitprice"
        Me.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102"
        Me.DataGridViewTextBoxColumn102.ReadOnly = True
        '
        'DataGridViewTextBoxColumn103
        '
        Me.DataGridViewTextBoxColumn103.DataPropertyName = "c_subtotal"
        Me.DataGridViewTextBoxColumn103.HeaderText = "Subtotal"
        Me.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103"
        Me.DataGridViewTextBoxColumn103.ReadOnly = True
        '
        'DataGridViewTextBoxColumn104
        '
        Me.DataGridViewTextBoxColumn104.DataPropertyName = "c_comt1"
        Me.DataGridViewTextBoxColumn104.HeaderText = "Comt1"
        Me.DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104"
        Me.DataGridViewTextBoxColumn104.ReadOnly = True
        '
        'DataGridViewTextBoxColumn105
        '
        Me.DataGridViewTextBoxColumn105.DataPropertyName = "c_shipfrom"
        Me.DataGridViewTextBoxColumn105.HeaderText = "Shipfrom"
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        Me.DataGridViewTextBoxColumn105.ReadOnly = True
        '
        'DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.DataPropertyName = "c_keyid"
        Me.DataGridViewTextBoxColumn106.HeaderText = "Key"
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        Me.DataGridViewTextBoxColumn106.ReadOnly = True
        '
        'DataGridViewTextBoxColumn109
        '
        Me.DataGridViewTextBoxColumn109.DataPropertyName = "c_invtkeyid"
        Me.DataGridViewTextBoxColumn109.HeaderText = "Invtkeyid"
        Me.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109"
        Me.DataGridViewTextBoxColumn109.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn44
        '
        Me.DataGridViewCheckBoxColumn44.DataPropertyName = "c_spare2"
        Me.DataGridViewCheckBoxColumn44.HeaderText = "Spare2"
        Me.DataGridViewCheckBoxColumn44.Name = "DataGridViewCheckBoxColumn44"
        Me.DataGridViewCheckBoxColumn44.ReadOnly = True
        '
        'm_TotSalesAmt
        '
        Me.m_TotSalesAmt.Location = New System.Drawing.Point(850, 385)
        Me.m_TotSalesAmt.Name = "m_TotSalesAmt"
        Me.m_TotSalesAmt.Size = New System.Drawing.Size(100, 20)
        Me.m_TotSalesAmt.TabIndex = 4
        '
        'm_TotSalesQty
        '
        Me.m_TotSalesQty.Location = New System.Drawing.Point(660, 385)
        Me.m_TotSalesQty.Name = "m_TotSalesQty"
        Me.m_TotSalesQty.Size = New System.Drawing.Size(100, 20)
        Me.m_TotSalesQty.TabIndex = 5
        '
        'SalesItemNoFilter
        '
        Me.SalesItemNoFilter.Location = New System.Drawing.Point(375, 8)
        Me.SalesItemNoFilter.Name = "SalesItemNoFilter"
        Me.SalesItemNoFilter.Size = New System.Drawing.Size(120, 20)
        Me.SalesItemNoFilter.TabIndex = 6
        '
        'SalesCmdSetFilter
        '
        Me.SalesCmdSetFilter.Location = New System.Drawing.Point(505, 6)
        Me.SalesCmdSetFilter.Name = "SalesCmdSetFilter"
        Me.SalesCmdSetFilter.Size = New System.Drawing.Size(85, 23)
        Me.SalesCmdSetFilter.TabIndex = 7
        Me.SalesCmdSetFilter.Text = "Set Filter"
        Me.SalesCmdSetFilter.UseVisualStyleBackColor = True
        '
        'SalesTo_DateTimePicker
        '
        Me.SalesTo_DateTimePicker.CustomFormat = System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern & " " & System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.LongTimePattern
        Me.SalesTo_DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.SalesTo_DateTimePicker.Location = New System.Drawing.Point(200, 8)
        Me.SalesTo_DateTimePicker.Name = "SalesTo_DateTimePicker"
        Me.SalesTo_DateTimePicker.Size = New System.Drawing.Size(120, 20)
        Me.SalesTo_DateTimePicker.TabIndex = 8
        '
        'SalesFrom_DateTimePicker
        '
        Me.SalesFrom_DateTimePicker.CustomFormat = System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern & " " & System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.LongTimePattern
        Me.SalesFrom_DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.SalesFrom_DateTimePicker.Location = New System.Drawing.Point(45, 8)
        Me.SalesFrom_DateTimePicker.Name = "SalesFrom_DateTimePicker"
        Me.SalesFrom_DateTimePicker.Size = New System.Drawing.Size(120, 20)
        Me.SalesFrom_DateTimePicker.TabIndex = 9
        '
        'C_misc4ShipToTextBox
        '
        Me.C_misc4ShipToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_misc4", True))
        Me.C_misc4ShipToTextBox.Location = New System.Drawing.Point(811, 8)
        Me.C_misc4ShipToTextBox.Name = "C_misc4ShipToTextBox"
        Me.C_misc4ShipToTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_misc4ShipToTextBox.TabIndex = 10
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(726, 8)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(200, 13)
        Me.Label93.TabIndex = 11
        Me.Label93.Text = "Account"
        '
        'C_misc3ShipToTextBox
        '
        Me.C_misc3ShipToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_misc3", True))
        Me.C_misc3ShipToTextBox.Location = New System.Drawing.Point(571, 358)
        Me.C_misc3ShipToTextBox.Name = "C_misc3ShipToTextBox"
        Me.C_misc3ShipToTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_misc3ShipToTextBox.TabIndex = 12
        '
        'C_dteupdatedShipToTextBox
        '
        Me.C_dteupdatedShipToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_dteupdated", True))
        Me.C_dteupdatedShipToTextBox.Location = New System.Drawing.Point(571, 183)
        Me.C_dteupdatedShipToTextBox.Name = "C_dteupdatedShipToTextBox"
        Me.C_dteupdatedShipToTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_dteupdatedShipToTextBox.TabIndex = 13
        '
        'C_misc2ShipToTextBox
        '
        Me.C_misc2ShipToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_misc2", True))
        Me.C_misc2ShipToTextBox.Location = New System.Drawing.Point(571, 333)
        Me.C_misc2ShipToTextBox.Name = "C_misc2ShipToTextBox"
        Me.C_misc2ShipToTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_misc2ShipToTextBox.TabIndex = 14
        '
        'C_noteShipToTextBox
        '
        Me.C_noteShipToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_note", True))
        Me.C_noteShipToTextBox.Location = New System.Drawing.Point(571, 283)
        Me.C_noteShipToTextBox.Name = "C_noteShipToTextBox"
        Me.C_noteShipToTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_noteShipToTextBox.TabIndex = 15
        '
        'C_framerTextBox
        '
        Me.C_framerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_framer", True))
        Me.C_framerTextBox.Location = New System.Drawing.Point(571, 8)
        Me.C_framerTextBox.Name = "C_framerTextBox"
        Me.C_framerTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_framerTextBox.TabIndex = 16
        '
        'C_dteaddedShipToTextBox
        '
        Me.C_dteaddedShipToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_dteadded", True))
        Me.C_dteaddedShipToTextBox.Location = New System.Drawing.Point(571, 158)
        Me.C_dteaddedShipToTextBox.Name = "C_dteaddedShipToTextBox"
        Me.C_dteaddedShipToTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_dteaddedShipToTextBox.TabIndex = 17
        '
        'C_misc1ShipToTextBox
        '
        Me.C_misc1ShipToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_misc1", True))
        Me.C_misc1ShipToTextBox.Location = New System.Drawing.Point(571, 308)
        Me.C_misc1ShipToTextBox.Name = "C_misc1ShipToTextBox"
        Me.C_misc1ShipToTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_misc1ShipToTextBox.TabIndex = 18
        '
        'C_otherTextBox
        '
        Me.C_otherTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_other", True))
        Me.C_otherTextBox.Location = New System.Drawing.Point(571, 33)
        Me.C_otherTextBox.Name = "C_otherTextBox"
        Me.C_otherTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_otherTextBox.TabIndex = 19
        '
        'C_lstsyncShipToTextBox
        '
        Me.C_lstsyncShipToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_lstsync", True))
        Me.C_lstsyncShipToTextBox.Location = New System.Drawing.Point(571, 208)
        Me.C_lstsyncShipToTextBox.Name = "C_lstsyncShipToTextBox"
        Me.C_lstsyncShipToTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_lstsyncShipToTextBox.TabIndex = 20
        '
        'C_selnameShipToTextBox
        '
        Me.C_selnameShipToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_selname", True))
        Me.C_selnameShipToTextBox.Location = New System.Drawing.Point(571, 233)
        Me.C_selnameShipToTextBox.Name = "C_selnameShipToTextBox"
        Me.C_selnameShipToTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_selnameShipToTextBox.TabIndex = 21
        '
        'C_custnoShipToTextBox
        '
        Me.C_custnoShipToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_custno", True))
        Me.C_custnoShipToTextBox.Location = New System.Drawing.Point(571, 258)
        Me.C_custnoShipToTextBox.Name = "C_custnoShipToTextBox"
        Me.C_custnoShipToTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_custnoShipToTextBox.TabIndex = 22
        '
        'C_shipnoTextBox
        '
        Me.C_shipnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_shipno", True))
        Me.C_shipnoTextBox.Location = New System.Drawing.Point(91, 8)
        Me.C_shipnoTextBox.Name = "C_shipnoTextBox"
        Me.C_shipnoTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_shipnoTextBox.TabIndex = 23
        '
        'C_misc5ShipToWarehouseComboBox
        '
        Me.C_misc5ShipToWarehouseComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_misc5", True))
        Me.C_misc5ShipToWarehouseComboBox.Location = New System.Drawing.Point(331, 158)
        Me.C_misc5ShipToWarehouseComboBox.Name = "C_misc5ShipToWarehouseComboBox"
        Me.C_misc5ShipToWarehouseComboBox.Size = New System.Drawing.Size(145, 20)
        Me.C_misc5ShipToWarehouseComboBox.TabIndex = 24
        '
        'C_shipviaComboBox
        '
        Me.C_shipviaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_shipvia", True))
        Me.C_shipviaComboBox.DataSource = Me.LookUp1BindingSource
        Me.C_shipviaComboBox.DisplayMember = "c_selname"
        Me.C_shipviaComboBox.ValueMember = "c_selname"
        Me.C_shipviaComboBox.Location = New System.Drawing.Point(331, 133)
        Me.C_shipviaComboBox.Name = "C_shipviaComboBox"
        Me.C_shipviaComboBox.Size = New System.Drawing.Size(145, 20)
        Me.C_shipviaComboBox.TabIndex = 25
        '
        'C_taxcodeTextBox
        '
        Me.C_taxcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_taxcode", True))
        Me.C_taxcodeTextBox.Location = New System.Drawing.Point(331, 108)
        Me.C_taxcodeTextBox.Name = "C_taxcodeTextBox"
        Me.C_taxcodeTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_taxcodeTextBox.TabIndex = 26
        '
        'C_terrcodeTextBox
        '
        Me.C_terrcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_terrcode", True))
        Me.C_terrcodeTextBox.Location = New System.Drawing.Point(331, 83)
        Me.C_terrcodeTextBox.Name = "C_terrcodeTextBox"
        Me.C_terrcodeTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_terrcodeTextBox.TabIndex = 27
        '
        'C_route5TextBox
        '
        Me.C_route5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_route5", True))
        Me.C_route5TextBox.Location = New System.Drawing.Point(331, 283)
        Me.C_route5TextBox.Name = "C_route5TextBox"
        Me.C_route5TextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_route5TextBox.TabIndex = 28
        '
        'C_route4TextBox
        '
        Me.C_route4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_route4", True))
        Me.C_route4TextBox.Location = New System.Drawing.Point(331, 258)
        Me.C_route4TextBox.Name = "C_route4TextBox"
        Me.C_route4TextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_route4TextBox.TabIndex = 29
        '
        'C_route3TextBox
        '
        Me.C_route3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_route3", True))
        Me.C_route3TextBox.Location = New System.Drawing.Point(331, 233)
        Me.C_route3TextBox.Name = "C_route3TextBox"
        Me.C_route3TextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_route3TextBox.TabIndex = 30
        '
        'C_route2TextBox
        '
        Me.C_route2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_route2", True))
        Me.C_route2TextBox.Location = New System.Drawing.Point(331, 208)
        Me.C_route2TextBox.Name = "C_route2TextBox"
        Me.C_route2TextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_route2TextBox.TabIndex = 31
        '
        'C_route1TextBox
        '
        Me.C_route1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_route1", True))
        Me.C_route1TextBox.Location = New System.Drawing.Point(331, 183)
        Me.C_route1TextBox.Name = "C_route1TextBox"
        Me.C_route1TextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_route1TextBox.TabIndex = 32
        '
        'C_companyShipToTextBox
        '
        Me.C_companyShipToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_company", True))
        Me.C_companyShipToTextBox.Location = New System.Drawing.Point(91, 33)
        Me.C_companyShipToTextBox.Name = "C_companyShipToTextBox"
        Me.C_companyShipToTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_companyShipToTextBox.TabIndex = 33
        '
        'C_mobilephoneShipToTextBox
        '
        Me.C_mobilephoneShipToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_mobilephone", True))
        Me.C_mobilephoneShipToTextBox.Location = New System.Drawing.Point(91, 333)
        Me.C_mobilephoneShipToTextBox.Name = "C_mobilephoneShipToTextBox"
        Me.C_mobilephoneShipToTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_mobilephoneShipToTextBox.TabIndex = 34
        '
        'C_locfaxphoneShipToTextBox
        '
        Me.C_locfaxphoneShipToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_locfaxphone", True))
        Me.C_locfaxphoneShipToTextBox.Location = New System.Drawing.Point(91, 308)
        Me.C_locfaxphoneShipToTextBox.Name = "C_locfaxphoneShipToTextBox"
        Me.C_locfaxphoneShipToTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_locfaxphoneShipToTextBox.TabIndex = 35
        '
        'C_tolphoneShipToTextBox
        '
        Me.C_tolphoneShipToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_tolphone", True))
        Me.C_tolphoneShipToTextBox.Location = New System.Drawing.Point(91, 283)
        Me.C_tolphoneShipToTextBox.Name = "C_tolphoneShipToTextBox"
        Me.C_tolphoneShipToTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_tolphoneShipToTextBox.TabIndex = 36
        '
        'C_locphoneShipToTextBox
        '
        Me.C_locphoneShipToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_locphone", True))
        Me.C_locphoneShipToTextBox.Location = New System.Drawing.Point(91, 258)
        Me.C_locphoneShipToTextBox.Name = "C_locphoneShipToTextBox"
        Me.C_locphoneShipToTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_locphoneShipToTextBox.TabIndex = 37
        '
        'C_contactShipToTextBox
        '
        Me.C_contactShipToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_contact", True))
        Me.C_contactShipToTextBox.Location = New System.Drawing.Point(91, 233)
        Me.C_contactShipToTextBox.Name = "C_contactShipToTextBox"
        Me.C_contactShipToTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_contactShipToTextBox.TabIndex = 38
        '
        'C_stateShipToTextBox
        '
        Me.C_stateShipToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_state", True))
        Me.C_stateShipToTextBox.Location = New System.Drawing.Point(91, 208)
        Me.C_stateShipToTextBox.Name = "C_stateShipToTextBox"
        Me.C_stateShipToTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_stateShipToTextBox.TabIndex = 39
        '
        'C_zipShipToTextBox
        '
        Me.C_zipShipToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_zip", True))
        Me.C_zipShipToTextBox.Location = New System.Drawing.Point(91, 158)
        Me.C_zipShipToTextBox.Name = "C_zipShipToTextBox"
        Me.C_zipShipToTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_zipShipToTextBox.TabIndex = 40
        '
        'C_cityShipToTextBox
        '
        Me.C_cityShipToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_city", True))
        Me.C_cityShipToTextBox.Location = New System.Drawing.Point(91, 183)
        Me.C_cityShipToTextBox.Name = "C_cityShipToTextBox"
        Me.C_cityShipToTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_cityShipToTextBox.TabIndex = 41
        '
        'C_addr4ShipToTextBox
        '
        Me.C_addr4ShipToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_addr4", True))
        Me.C_addr4ShipToTextBox.Location = New System.Drawing.Point(91, 133)
        Me.C_addr4ShipToTextBox.Name = "C_addr4ShipToTextBox"
        Me.C_addr4ShipToTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_addr4ShipToTextBox.TabIndex = 42
        '
        'C_addr3ShipToTextBox
        '
        Me.C_addr3ShipToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_addr3", True))
        Me.C_addr3ShipToTextBox.Location = New System.Drawing.Point(91, 108)
        Me.C_addr3ShipToTextBox.Name = "C_addr3ShipToTextBox"
        Me.C_addr3ShipToTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_addr3ShipToTextBox.TabIndex = 43
        '
        'C_addr2ShipToTextBox
        '
        Me.C_addr2ShipToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_addr2", True))
        Me.C_addr2ShipToTextBox.Location = New System.Drawing.Point(91, 83)
        Me.C_addr2ShipToTextBox.Name = "C_addr2ShipToTextBox"
        Me.C_addr2ShipToTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_addr2ShipToTextBox.TabIndex = 44
        '
        'C_addr1ShipToTextBox
        '
        Me.C_addr1ShipToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_addr1", True))
        Me.C_addr1ShipToTextBox.Location = New System.Drawing.Point(91, 58)
        Me.C_addr1ShipToTextBox.Name = "C_addr1ShipToTextBox"
        Me.C_addr1ShipToTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_addr1ShipToTextBox.TabIndex = 45
        '
        'C_activeShipToCheckBox
        '
        Me.C_activeShipToCheckBox.AutoSize = False
        Me.C_activeShipToCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ShipToBindingSource, "c_active", True))
        Me.C_activeShipToCheckBox.Location = New System.Drawing.Point(726, 26)
        Me.C_activeShipToCheckBox.Name = "C_activeShipToCheckBox"
        Me.C_activeShipToCheckBox.Size = New System.Drawing.Size(200, 20)
        Me.C_activeShipToCheckBox.TabIndex = 46
        Me.C_activeShipToCheckBox.Text = "Active"
        '
        'C_lcdateTextBox
        '
        Me.C_lcdateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_lcdate", True))
        Me.C_lcdateTextBox.Location = New System.Drawing.Point(571, 133)
        Me.C_lcdateTextBox.Name = "C_lcdateTextBox"
        Me.C_lcdateTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_lcdateTextBox.TabIndex = 47
        '
        'C_weekincTextBox
        '
        Me.C_weekincTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_weekinc", True))
        Me.C_weekincTextBox.Location = New System.Drawing.Point(571, 83)
        Me.C_weekincTextBox.Name = "C_weekincTextBox"
        Me.C_weekincTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_weekincTextBox.TabIndex = 48
        '
        'C_bushoursTextBox
        '
        Me.C_bushoursTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_bushours", True))
        Me.C_bushoursTextBox.Location = New System.Drawing.Point(571, 58)
        Me.C_bushoursTextBox.Name = "C_bushoursTextBox"
        Me.C_bushoursTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_bushoursTextBox.TabIndex = 49
        '
        'C_ncdateDateTimePicker
        '
        Me.C_ncdateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ShipToBindingSource, "c_ncdate", True))
        Me.C_ncdateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.C_ncdateDateTimePicker.Location = New System.Drawing.Point(571, 108)
        Me.C_ncdateDateTimePicker.Name = "C_ncdateDateTimePicker"
        Me.C_ncdateDateTimePicker.Size = New System.Drawing.Size(145, 20)
        Me.C_ncdateDateTimePicker.TabIndex = 50
        '
        'C_managerTextBox
        '
        Me.C_managerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_manager", True))
        Me.C_managerTextBox.Location = New System.Drawing.Point(331, 358)
        Me.C_managerTextBox.Name = "C_managerTextBox"
        Me.C_managerTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_managerTextBox.TabIndex = 51
        '
        'C_ownerTextBox
        '
        Me.C_ownerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_owner", True))
        Me.C_ownerTextBox.Location = New System.Drawing.Point(331, 333)
        Me.C_ownerTextBox.Name = "C_ownerTextBox"
        Me.C_ownerTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_ownerTextBox.TabIndex = 52
        '
        'C_type10CheckBox
        '
        Me.C_type10CheckBox.AutoSize = False
        Me.C_type10CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ShipToBindingSource, "c_type10", True))
        Me.C_type10CheckBox.Location = New System.Drawing.Point(726, 346)
        Me.C_type10CheckBox.Name = "C_type10CheckBox"
        Me.C_type10CheckBox.Size = New System.Drawing.Size(230, 20)
        Me.C_type10CheckBox.TabIndex = 53
        Me.C_type10CheckBox.Text = "Type 10"
        '
        'C_type9CheckBox
        '
        Me.C_type9CheckBox.AutoSize = False
        Me.C_type9CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ShipToBindingSource, "c_type9", True))
        Me.C_type9CheckBox.Location = New System.Drawing.Point(726, 324)
        Me.C_type9CheckBox.Name = "C_type9CheckBox"
        Me.C_type9CheckBox.Size = New System.Drawing.Size(230, 20)
        Me.C_type9CheckBox.TabIndex = 54
        Me.C_type9CheckBox.Text = "Type 9"
        '
        'C_type8CheckBox
        '
        Me.C_type8CheckBox.AutoSize = False
        Me.C_type8CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ShipToBindingSource, "c_type8", True))
        Me.C_type8CheckBox.Location = New System.Drawing.Point(726, 302)
        Me.C_type8CheckBox.Name = "C_type8CheckBox"
        Me.C_type8CheckBox.Size = New System.Drawing.Size(230, 20)
        Me.C_type8CheckBox.TabIndex = 55
        Me.C_type8CheckBox.Text = "Type 8"
        '
        'C_type7CheckBox
        '
        Me.C_type7CheckBox.AutoSize = False
        Me.C_type7CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ShipToBindingSource, "c_type7", True))
        Me.C_type7CheckBox.Location = New System.Drawing.Point(726, 280)
        Me.C_type7CheckBox.Name = "C_type7CheckBox"
        Me.C_type7CheckBox.Size = New System.Drawing.Size(230, 20)
        Me.C_type7CheckBox.TabIndex = 56
        Me.C_type7CheckBox.Text = "Type 7"
        '
        'C_type6CheckBox
        '
        Me.C_type6CheckBox.AutoSize = False
        Me.C_type6CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ShipToBindingSource, "c_type6", True))
        Me.C_type6CheckBox.Location = New System.Drawing.Point(726, 258)
        Me.C_type6CheckBox.Name = "C_type6CheckBox"
        Me.C_type6CheckBox.Size = New System.Drawing.Size(230, 20)
        Me.C_type6CheckBox.TabIndex = 57
        Me.C_type6CheckBox.Text = "Type 6"
        '
        'C_type5CheckBox
        '
        Me.C_type5CheckBox.AutoSize = False
        Me.C_type5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ShipToBindingSource, "c_type5", True))
        Me.C_type5CheckBox.Location = New System.Drawing.Point(726, 236)
        Me.C_type5CheckBox.Name = "C_type5CheckBox"
        Me.C_type5CheckBox.Size = New System.Drawing.Size(230, 20)
        Me.C_type5CheckBox.TabIndex = 58
        Me.C_type5CheckBox.Text = "Type 5"
        '
        'C_type4CheckBox
        '
        Me.C_type4CheckBox.AutoSize = False
        Me.C_type4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ShipToBindingSource, "c_type4", True))
        Me.C_type4CheckBox.Location = New System.Drawing.Point(726, 214)
        Me.C_type4CheckBox.Name = "C_type4CheckBox"
        Me.C_type4CheckBox.Size = New System.Drawing.Size(230, 20)
        Me.C_type4CheckBox.TabIndex = 59
        Me.C_type4CheckBox.Text = "Type 4"
        '
        'C_type3CheckBox
        '
        Me.C_type3CheckBox.AutoSize = False
        Me.C_type3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ShipToBindingSource, "c_type3", True))
        Me.C_type3CheckBox.Location = New System.Drawing.Point(726, 192)
        Me.C_type3CheckBox.Name = "C_type3CheckBox"
        Me.C_type3CheckBox.Size = New System.Drawing.Size(230, 20)
        Me.C_type3CheckBox.TabIndex = 60
        Me.C_type3CheckBox.Text = "Type 3"
        '
        'C_type2CheckBox
        '
        Me.C_type2CheckBox.AutoSize = False
        Me.C_type2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ShipToBindingSource, "c_type2", True))
        Me.C_type2CheckBox.Location = New System.Drawing.Point(726, 170)
        Me.C_type2CheckBox.Name = "C_type2CheckBox"
        Me.C_type2CheckBox.Size = New System.Drawing.Size(230, 20)
        Me.C_type2CheckBox.TabIndex = 61
        Me.C_type2CheckBox.Text = "Type 2"
        '
        'C_type1CheckBox
        '
        Me.C_type1CheckBox.AutoSize = False
        Me.C_type1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ShipToBindingSource, "c_type1", True))
        Me.C_type1CheckBox.Location = New System.Drawing.Point(726, 148)
        Me.C_type1CheckBox.Name = "C_type1CheckBox"
        Me.C_type1CheckBox.Size = New System.Drawing.Size(230, 20)
        Me.C_type1CheckBox.TabIndex = 62
        Me.C_type1CheckBox.Text = "Type 1"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape14, Me.RectangleShape13, Me.RectangleShape12})
        Me.ShapeContainer2.Size = New System.Drawing.Size(968, 410)
        Me.ShapeContainer2.TabStop = False
        '
        'C_hotnotesTextBox
        '
        Me.C_hotnotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_hotnotes", True))
        Me.C_hotnotesTextBox.Location = New System.Drawing.Point(86, 94)
        Me.C_hotnotesTextBox.Name = "C_hotnotesTextBox"
        Me.C_hotnotesTextBox.Size = New System.Drawing.Size(500, 20)
        Me.C_hotnotesTextBox.TabIndex = 63
        '
        'HotNoteShipToCmd
        '
        Me.HotNoteShipToCmd.Location = New System.Drawing.Point(592, 93)
        Me.HotNoteShipToCmd.Name = "HotNoteShipToCmd"
        Me.HotNoteShipToCmd.Size = New System.Drawing.Size(30, 22)
        Me.HotNoteShipToCmd.TabIndex = 64
        Me.HotNoteShipToCmd.Text = "..."
        Me.HotNoteShipToCmd.UseVisualStyleBackColor = True
        '
        'Comt3ShipToCmd
        '
        Me.Comt3ShipToCmd.Location = New System.Drawing.Point(592, 65)
        Me.Comt3ShipToCmd.Name = "Comt3ShipToCmd"
        Me.Comt3ShipToCmd.Size = New System.Drawing.Size(30, 22)
        Me.Comt3ShipToCmd.TabIndex = 65
        Me.Comt3ShipToCmd.Text = "..."
        Me.Comt3ShipToCmd.UseVisualStyleBackColor = True
        '
        'Comt2ShipToCmd
        '
        Me.Comt2ShipToCmd.Location = New System.Drawing.Point(592, 37)
        Me.Comt2ShipToCmd.Name = "Comt2ShipToCmd"
        Me.Comt2ShipToCmd.Size = New System.Drawing.Size(30, 22)
        Me.Comt2ShipToCmd.TabIndex = 66
        Me.Comt2ShipToCmd.Text = "..."
        Me.Comt2ShipToCmd.UseVisualStyleBackColor = True
        '
        'Comt1ShipToCmd
        '
        Me.Comt1ShipToCmd.Location = New System.Drawing.Point(592, 9)
        Me.Comt1ShipToCmd.Name = "Comt1ShipToCmd"
        Me.Comt1ShipToCmd.Size = New System.Drawing.Size(30, 22)
        Me.Comt1ShipToCmd.TabIndex = 67
        Me.Comt1ShipToCmd.Text = "..."
        Me.Comt1ShipToCmd.UseVisualStyleBackColor = True
        '
        'C_comt3TextBox
        '
        Me.C_comt3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_comt3", True))
        Me.C_comt3TextBox.Location = New System.Drawing.Point(86, 66)
        Me.C_comt3TextBox.Name = "C_comt3TextBox"
        Me.C_comt3TextBox.Size = New System.Drawing.Size(500, 20)
        Me.C_comt3TextBox.TabIndex = 68
        '
        'C_comt2TextBox
        '
        Me.C_comt2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_comt2", True))
        Me.C_comt2TextBox.Location = New System.Drawing.Point(86, 38)
        Me.C_comt2TextBox.Name = "C_comt2TextBox"
        Me.C_comt2TextBox.Size = New System.Drawing.Size(500, 20)
        Me.C_comt2TextBox.TabIndex = 69
        '
        'C_comt1TextBox
        '
        Me.C_comt1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_comt1", True))
        Me.C_comt1TextBox.Location = New System.Drawing.Point(86, 10)
        Me.C_comt1TextBox.Name = "C_comt1TextBox"
        Me.C_comt1TextBox.Size = New System.Drawing.Size(500, 20)
        Me.C_comt1TextBox.TabIndex = 70
        '
        'C_fbvendorTextBox
        '
        Me.C_fbvendorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_fbvendor", True))
        Me.C_fbvendorTextBox.Location = New System.Drawing.Point(86, 224)
        Me.C_fbvendorTextBox.Name = "C_fbvendorTextBox"
        Me.C_fbvendorTextBox.Size = New System.Drawing.Size(80, 20)
        Me.C_fbvendorTextBox.TabIndex = 71
        '
        'C_mbvendorTextBox
        '
        Me.C_mbvendorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_mbvendor", True))
        Me.C_mbvendorTextBox.Location = New System.Drawing.Point(86, 196)
        Me.C_mbvendorTextBox.Name = "C_mbvendorTextBox"
        Me.C_mbvendorTextBox.Size = New System.Drawing.Size(80, 20)
        Me.C_mbvendorTextBox.TabIndex = 72
        '
        'C_glvendorTextBox
        '
        Me.C_glvendorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_glvendor", True))
        Me.C_glvendorTextBox.Location = New System.Drawing.Point(86, 168)
        Me.C_glvendorTextBox.Name = "C_glvendorTextBox"
        Me.C_glvendorTextBox.Size = New System.Drawing.Size(80, 20)
        Me.C_glvendorTextBox.TabIndex = 73
        '
        'C_mdvendorTextBox
        '
        Me.C_mdvendorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_mdvendor", True))
        Me.C_mdvendorTextBox.Location = New System.Drawing.Point(86, 140)
        Me.C_mdvendorTextBox.Name = "C_mdvendorTextBox"
        Me.C_mdvendorTextBox.Size = New System.Drawing.Size(80, 20)
        Me.C_mdvendorTextBox.TabIndex = 74
        '
        'eMailShipToCmd
        '
        Me.eMailShipToCmd.Location = New System.Drawing.Point(726, 94)
        Me.eMailShipToCmd.Name = "eMailShipToCmd"
        Me.eMailShipToCmd.Size = New System.Drawing.Size(120, 23)
        Me.eMailShipToCmd.TabIndex = 75
        Me.eMailShipToCmd.Text = "Send E-Mail"
        Me.eMailShipToCmd.UseVisualStyleBackColor = True
        '
        'C_emaillistShipToCheckBox
        '
        Me.C_emaillistShipToCheckBox.AutoSize = False
        Me.C_emaillistShipToCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ShipToBindingSource, "c_emaillist", True))
        Me.C_emaillistShipToCheckBox.Location = New System.Drawing.Point(726, 70)
        Me.C_emaillistShipToCheckBox.Name = "C_emaillistShipToCheckBox"
        Me.C_emaillistShipToCheckBox.Size = New System.Drawing.Size(200, 20)
        Me.C_emaillistShipToCheckBox.TabIndex = 76
        Me.C_emaillistShipToCheckBox.Text = "E-Mail List"
        '
        'C_mailnameShipToTextBox
        '
        Me.C_mailnameShipToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_mailname", True))
        Me.C_mailnameShipToTextBox.Location = New System.Drawing.Point(331, 33)
        Me.C_mailnameShipToTextBox.Name = "C_mailnameShipToTextBox"
        Me.C_mailnameShipToTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_mailnameShipToTextBox.TabIndex = 77
        '
        'C_maillistShipToCheckBox
        '
        Me.C_maillistShipToCheckBox.AutoSize = False
        Me.C_maillistShipToCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ShipToBindingSource, "c_maillist", True))
        Me.C_maillistShipToCheckBox.Location = New System.Drawing.Point(726, 48)
        Me.C_maillistShipToCheckBox.Name = "C_maillistShipToCheckBox"
        Me.C_maillistShipToCheckBox.Size = New System.Drawing.Size(200, 20)
        Me.C_maillistShipToCheckBox.TabIndex = 78
        Me.C_maillistShipToCheckBox.Text = "Mail List"
        '
        'C_mapcodeTextBox
        '
        Me.C_mapcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_mapcode", True))
        Me.C_mapcodeTextBox.Location = New System.Drawing.Point(331, 308)
        Me.C_mapcodeTextBox.Name = "C_mapcodeTextBox"
        Me.C_mapcodeTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_mapcodeTextBox.TabIndex = 79
        '
        'C_classShipToTextBox
        '
        Me.C_classShipToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_class", True))
        Me.C_classShipToTextBox.Location = New System.Drawing.Point(331, 58)
        Me.C_classShipToTextBox.Name = "C_classShipToTextBox"
        Me.C_classShipToTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_classShipToTextBox.TabIndex = 80
        '
        'C_websiteShipToTextBox
        '
        Me.C_websiteShipToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_website", True))
        Me.C_websiteShipToTextBox.Location = New System.Drawing.Point(331, 8)
        Me.C_websiteShipToTextBox.Name = "C_websiteShipToTextBox"
        Me.C_websiteShipToTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_websiteShipToTextBox.TabIndex = 81
        '
        'C_emailShipToTextBox
        '
        Me.C_emailShipToTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ShipToBindingSource, "c_email", True))
        Me.C_emailShipToTextBox.Location = New System.Drawing.Point(91, 358)
        Me.C_emailShipToTextBox.Name = "C_emailShipToTextBox"
        Me.C_emailShipToTextBox.Size = New System.Drawing.Size(145, 20)
        Me.C_emailShipToTextBox.TabIndex = 82
        '
        'm_TotSalesAmtLost
        '
        Me.m_TotSalesAmtLost.Location = New System.Drawing.Point(850, 385)
        Me.m_TotSalesAmtLost.Name = "m_TotSalesAmtLost"
        Me.m_TotSalesAmtLost.Size = New System.Drawing.Size(100, 20)
        Me.m_TotSalesAmtLost.TabIndex = 83
        '
        'm_TotSalesQtyLost
        '
        Me.m_TotSalesQtyLost.Location = New System.Drawing.Point(660, 385)
        Me.m_TotSalesQtyLost.Name = "m_TotSalesQtyLost"
        Me.m_TotSalesQtyLost.Size = New System.Drawing.Size(100, 20)
        Me.m_TotSalesQtyLost.TabIndex = 84
        '
        'LostSalesItemNoFilter
        '
        Me.LostSalesItemNoFilter.Location = New System.Drawing.Point(375, 8)
        Me.LostSalesItemNoFilter.Name = "LostSalesItemNoFilter"
        Me.LostSalesItemNoFilter.Size = New System.Drawing.Size(120, 20)
        Me.LostSalesItemNoFilter.TabIndex = 85
        '
        'LostSalesCmdSetFilter
        '
        Me.LostSalesCmdSetFilter.Location = New System.Drawing.Point(505, 6)
        Me.LostSalesCmdSetFilter.Name = "LostSalesCmdSetFilter"
        Me.LostSalesCmdSetFilter.Size = New System.Drawing.Size(85, 23)
        Me.LostSalesCmdSetFilter.TabIndex = 86
        Me.LostSalesCmdSetFilter.Text = "Set Filter"
        Me.LostSalesCmdSetFilter.UseVisualStyleBackColor = True
        '
        'LostSalesToDateTimePicker
        '
        Me.LostSalesToDateTimePicker.CustomFormat = System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern & " " & System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.LongTimePattern
        Me.LostSalesToDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.LostSalesToDateTimePicker.Location = New System.Drawing.Point(200, 8)
        Me.LostSalesToDateTimePicker.Name = "LostSalesToDateTimePicker"
        Me.LostSalesToDateTimePicker.Size = New System.Drawing.Size(120, 20)
        Me.LostSalesToDateTimePicker.TabIndex = 87
        '
        'LostSalesFromDateTimePicker
        '
        Me.LostSalesFromDateTimePicker.CustomFormat = System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern & " " & System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.LongTimePattern
        Me.LostSalesFromDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.LostSalesFromDateTimePicker.Location = New System.Drawing.Point(45, 8)
        Me.LostSalesFromDateTimePicker.Name = "LostSalesFromDateTimePicker"
        Me.LostSalesFromDateTimePicker.Size = New System.Drawing.Size(120, 20)
        Me.LostSalesFromDateTimePicker.TabIndex = 88
        '
        'C_SlsCall_warehouseTextBox
        '
        Me.C_SlsCall_warehouseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesCallTranBindingSource, "c_warehouse", True))
        Me.C_SlsCall_warehouseTextBox.Location = New System.Drawing.Point(528, 132)
        Me.C_SlsCall_warehouseTextBox.Name = "C_SlsCall_warehouseTextBox"
        Me.C_SlsCall_warehouseTextBox.Size = New System.Drawing.Size(40, 20)
        Me.C_SlsCall_warehouseTextBox.TabIndex = 89
        '
        'C_SlsCall_keyidTextBox
        '
        Me.C_SlsCall_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesCallTranBindingSource, "c_keyid", True))
        Me.C_SlsCall_keyidTextBox.Location = New System.Drawing.Point(572, 132)
        Me.C_SlsCall_keyidTextBox.Name = "C_SlsCall_keyidTextBox"
        Me.C_SlsCall_keyidTextBox.Size = New System.Drawing.Size(80, 20)
        Me.C_SlsCall_keyidTextBox.TabIndex = 90
        '
        'C_SlsCall_terrcodeTextBox
        '
        Me.C_SlsCall_terrcodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesCallTranBindingSource, "c_terrcode", True))
        Me.C_SlsCall_terrcodeTextBox.Location = New System.Drawing.Point(356, 132)
        Me.C_SlsCall_terrcodeTextBox.Name = "C_SlsCall_terrcodeTextBox"
        Me.C_SlsCall_terrcodeTextBox.Size = New System.Drawing.Size(40, 20)
        Me.C_SlsCall_terrcodeTextBox.TabIndex = 91
        '
        'C_SlsCall_salesmanTextBox
        '
        Me.C_SlsCall_salesmanTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesCallTranBindingSource, "c_salesman", True))
        Me.C_SlsCall_salesmanTextBox.Location = New System.Drawing.Point(286, 132)
        Me.C_SlsCall_salesmanTextBox.Name = "C_SlsCall_salesmanTextBox"
        Me.C_SlsCall_salesmanTextBox.Size = New System.Drawing.Size(60, 20)
        Me.C_SlsCall_salesmanTextBox.TabIndex = 92
        '
        'C_SlsCall_dtepostedDateTimePicker
        '
        Me.C_SlsCall_dtepostedDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.SalesCallTranBindingSource, "c_dteposted", True))
        Me.C_SlsCall_dtepostedDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.C_SlsCall_dtepostedDateTimePicker.Location = New System.Drawing.Point(66, 132)
        Me.C_SlsCall_dtepostedDateTimePicker.Name = "C_SlsCall_dtepostedDateTimePicker"
        Me.C_SlsCall_dtepostedDateTimePicker.Size = New System.Drawing.Size(150, 20)
        Me.C_SlsCall_dtepostedDateTimePicker.TabIndex = 93
        '
        'C_SlsCall_shipnoTextBox
        '
        Me.C_SlsCall_shipnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesCallTranBindingSource, "c_shipno", True))
        Me.C_SlsCall_shipnoTextBox.Location = New System.Drawing.Point(464, 132)
        Me.C_SlsCall_shipnoTextBox.Name = "C_SlsCall_shipnoTextBox"
        Me.C_SlsCall_shipnoTextBox.Size = New System.Drawing.Size(60, 20)
        Me.C_SlsCall_shipnoTextBox.TabIndex = 94
        '
        'C_SlsCall_custnoTextBox
        '
        Me.C_SlsCall_custnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesCallTranBindingSource, "c_custno", True))
        Me.C_SlsCall_custnoTextBox.Location = New System.Drawing.Point(400, 132)
        Me.C_SlsCall_custnoTextBox.Name = "C_SlsCall_custnoTextBox"
        Me.C_SlsCall_custnoTextBox.Size = New System.Drawing.Size(60, 20)
        Me.C_SlsCall_custnoTextBox.TabIndex = 95
        '
        'C_SlsCall_note3TextBox
        '
        Me.C_SlsCall_note3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesCallTranBindingSource, "c_note3", True))
        Me.C_SlsCall_note3TextBox.Location = New System.Drawing.Point(66, 208)
        Me.C_SlsCall_note3TextBox.Name = "C_SlsCall_note3TextBox"
        Me.C_SlsCall_note3TextBox.Size = New System.Drawing.Size(500, 20)
        Me.C_SlsCall_note3TextBox.TabIndex = 96
        '
        'C_SlsCall_note2TextBox
        '
        Me.C_SlsCall_note2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesCallTranBindingSource, "c_note2", True))
        Me.C_SlsCall_note2TextBox.Location = New System.Drawing.Point(66, 183)
        Me.C_SlsCall_note2TextBox.Name = "C_SlsCall_note2TextBox"
        Me.C_SlsCall_note2TextBox.Size = New System.Drawing.Size(500, 20)
        Me.C_SlsCall_note2TextBox.TabIndex = 97
        '
        'C_SlsCall_note1TextBox
        '
        Me.C_SlsCall_note1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesCallTranBindingSource, "c_note1", True))
        Me.C_SlsCall_note1TextBox.Location = New System.Drawing.Point(66, 158)
        Me.C_SlsCall_note1TextBox.Name = "C_SlsCall_note1TextBox"
        Me.C_SlsCall_note1TextBox.Size = New System.Drawing.Size(500, 20)
        Me.C_SlsCall_note1TextBox.TabIndex = 98
        '
        'C_SlsCall_note4TextBox
        '
        Me.C_SlsCall_note4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalesCallTranBindingSource, "c_note4", True))
        Me.C_SlsCall_note4TextBox.Location = New System.Drawing.Point(610, 158)
        Me.C_SlsCall_note4TextBox.Name = "C_SlsCall_note4TextBox"
        Me.C_SlsCall_note4TextBox.Size = New System.Drawing.Size(300, 20)
        Me.C_SlsCall_note4TextBox.TabIndex = 99
        '
        'CmdSalesCallNote3
        '
        Me.CmdSalesCallNote3.Location = New System.Drawing.Point(570, 207)
        Me.CmdSalesCallNote3.Name = "CmdSalesCallNote3"
        Me.CmdSalesCallNote3.Size = New System.Drawing.Size(30, 22)
        Me.CmdSalesCallNote3.TabIndex = 100
        Me.CmdSalesCallNote3.Text = "..."
        Me.CmdSalesCallNote3.UseVisualStyleBackColor = True
        '
        'CmdSalesCallNote2
        '
        Me.CmdSalesCallNote2.Location = New System.Drawing.Point(570, 182)
        Me.CmdSalesCallNote2.Name = "CmdSalesCallNote2"
        Me.CmdSalesCallNote2.Size = New System.Drawing.Size(30, 22)
        Me.CmdSalesCallNote2.TabIndex = 101
        Me.CmdSalesCallNote2.Text = "..."
        Me.CmdSalesCallNote2.UseVisualStyleBackColor = True
        '
        'CmdSalesCallNote1
        '
        Me.CmdSalesCallNote1.Location = New System.Drawing.Point(570, 157)
        Me.CmdSalesCallNote1.Name = "CmdSalesCallNote1"
        Me.CmdSalesCallNote1.Size = New System.Drawing.Size(30, 22)
        Me.CmdSalesCallNote1.TabIndex = 102
        Me.CmdSalesCallNote1.Text = "..."
        Me.CmdSalesCallNote1.UseVisualStyleBackColor = True
        '
        'C_donea1CheckBox
        '
        Me.C_donea1CheckBox.AutoSize = False
        Me.C_donea1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalesCallTranBindingSource, "c_donea1", True))
        Me.C_donea1CheckBox.Location = New System.Drawing.Point(6, 267)
        Me.C_donea1CheckBox.Name = "C_donea1CheckBox"
        Me.C_donea1CheckBox.Size = New System.Drawing.Size(300, 15)
        Me.C_donea1CheckBox.TabIndex = 103
        Me.C_donea1CheckBox.Text = "a1."
        '
        'C_donea0CheckBox
        '
        Me.C_donea0CheckBox.AutoSize = False
        Me.C_donea0CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalesCallTranBindingSource, "c_donea0", True))
        Me.C_donea0CheckBox.Location = New System.Drawing.Point(6, 252)
        Me.C_donea0CheckBox.Name = "C_donea0CheckBox"
        Me.C_donea0CheckBox.Size = New System.Drawing.Size(300, 15)
        Me.C_donea0CheckBox.TabIndex = 104
        Me.C_donea0CheckBox.Text = "a0."
        '
        'C_donea6CheckBox
        '
        Me.C_donea6CheckBox.AutoSize = False
        Me.C_donea6CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalesCallTranBindingSource, "c_donea6", True))
        Me.C_donea6CheckBox.Location = New System.Drawing.Point(6, 342)
        Me.C_donea6CheckBox.Name = "C_donea6CheckBox"
        Me.C_donea6CheckBox.Size = New System.Drawing.Size(300, 15)
        Me.C_donea6CheckBox.TabIndex = 105
        Me.C_donea6CheckBox.Text = "a6."
        '
        'C_donea5CheckBox
        '
        Me.C_donea5CheckBox.AutoSize = False
        Me.C_donea5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalesCallTranBindingSource, "c_donea5", True))
        Me.C_donea5CheckBox.Location = New System.Drawing.Point(6, 327)
        Me.C_donea5CheckBox.Name = "C_donea5CheckBox"
        Me.C_donea5CheckBox.Size = New System.Drawing.Size(300, 15)
        Me.C_donea5CheckBox.TabIndex = 106
        Me.C_donea5CheckBox.Text = "a5."
        '
        'C_donea4CheckBox
        '
        Me.C_donea4CheckBox.AutoSize = False
        Me.C_donea4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalesCallTranBindingSource, "c_donea4", True))
        Me.C_donea4CheckBox.Location = New System.Drawing.Point(6, 312)
        Me.C_donea4CheckBox.Name = "C_donea4CheckBox"
        Me.C_donea4CheckBox.Size = New System.Drawing.Size(300, 15)
        Me.C_donea4CheckBox.TabIndex = 107
        Me.C_donea4CheckBox.Text = "a4."
        '
        'C_donea3CheckBox
        '
        Me.C_donea3CheckBox.AutoSize = False
        Me.C_donea3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalesCallTranBindingSource, "c_donea3", True))
        Me.C_donea3CheckBox.Location = New System.Drawing.Point(6, 297)
        Me.C_donea3CheckBox.Name = "C_donea3CheckBox"
        Me.C_donea3CheckBox.Size = New System.Drawing.Size(300, 15)
        Me.C_donea3CheckBox.TabIndex = 108
        Me.C_donea3CheckBox.Text = "a3."
        '
        'C_donea2CheckBox
        '
        Me.C_donea2CheckBox.AutoSize = False
        Me.C_donea2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalesCallTranBindingSource, "c_donea2", True))
        Me.C_donea2CheckBox.Location = New System.Drawing.Point(6, 282)
        Me.C_donea2CheckBox.Name = "C_donea2CheckBox"
        Me.C_donea2CheckBox.Size = New System.Drawing.Size(300, 15)
        Me.C_donea2CheckBox.TabIndex = 109
        Me.C_donea2CheckBox.Text = "a2."
        '
        'C_donea9CheckBox
        '
        Me.C_donea9CheckBox.AutoSize = False
        Me.C_donea9CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalesCallTranBindingSource, "c_donea9", True))
        Me.C_donea9CheckBox.Location = New System.Drawing.Point(6, 387)
        Me.C_donea9CheckBox.Name = "C_donea9CheckBox"
        Me.C_donea9CheckBox.Size = New System.Drawing.Size(300, 15)
        Me.C_donea9CheckBox.TabIndex = 110
        Me.C_donea9CheckBox.Text = "a9."
        '
        'C_donea8CheckBox
        '
        Me.C_donea8CheckBox.AutoSize = False
        Me.C_donea8CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalesCallTranBindingSource, "c_donea8", True))
        Me.C_donea8CheckBox.Location = New System.Drawing.Point(6, 372)
        Me.C_donea8CheckBox.Name = "C_donea8CheckBox"
        Me.C_donea8CheckBox.Size = New System.Drawing.Size(300, 15)
        Me.C_donea8CheckBox.TabIndex = 111
        Me.C_donea8CheckBox.Text = "a8."
        '
        'C_donea7CheckBox
        '
        Me.C_donea7CheckBox.AutoSize = False
        Me.C_donea7CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalesCallTranBindingSource, "c_donea7", True))
        Me.C_donea7CheckBox.Location = New System.Drawing.Point(6, 357)
        Me.C_donea7CheckBox.Name = "C_donea7CheckBox"
        Me.C_donea7CheckBox.Size = New System.Drawing.Size(300, 15)
        Me.C_donea7CheckBox.TabIndex = 112
        Me.C_donea7CheckBox.Text = "a7."
        '
        'm_SalesCallHeader001
        '
        Me.m_SalesCallHeader001.AutoSize = True
        Me.m_SalesCallHeader001.Location = New System.Drawing.Point(6, 236)
        Me.m_SalesCallHeader001.Name = "m_SalesCallHeader001"
        Me.m_SalesCallHeader001.Size = New System.Drawing.Size(300, 13)
        Me.m_SalesCallHeader001.TabIndex = 113
        Me.m_SalesCallHeader001.Text = "Group A"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 693)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(300, 13)
        Me.Label1.TabIndex = 114
        Me.Label1.Text = "Double-click a row header or press Edit to change the account"
        '
        'CmdCancelEdit
        '
        Me.CmdCancelEdit.Location = New System.Drawing.Point(903, 688)
        Me.CmdCancelEdit.Name = "CmdCancelEdit"
        Me.CmdCancelEdit.Size = New System.Drawing.Size(85, 23)
        Me.CmdCancelEdit.TabIndex = 115
        Me.CmdCancelEdit.Text = "Cancel"
        Me.CmdCancelEdit.UseVisualStyleBackColor = True
        '
        'CmdApply
        '
        Me.CmdApply.Location = New System.Drawing.Point(812, 688)
        Me.CmdApply.Name = "CmdApply"
        Me.CmdApply.Size = New System.Drawing.Size(85, 23)
        Me.CmdApply.TabIndex = 116
        Me.CmdApply.Text = "Apply"
        Me.CmdApply.UseVisualStyleBackColor = True
        '
        'CmdEdit
        '
        Me.CmdEdit.Location = New System.Drawing.Point(721, 688)
        Me.CmdEdit.Name = "CmdEdit"
        Me.CmdEdit.Size = New System.Drawing.Size(85, 23)
        Me.CmdEdit.TabIndex = 117
        Me.CmdEdit.Text = "Edit"
        Me.CmdEdit.UseVisualStyleBackColor = True
        '
        'm_TypeIDFilterPhone
        '
        Me.m_TypeIDFilterPhone.Location = New System.Drawing.Point(377, 55)
        Me.m_TypeIDFilterPhone.Name = "m_TypeIDFilterPhone"
        Me.m_TypeIDFilterPhone.Size = New System.Drawing.Size(100, 20)
        Me.m_TypeIDFilterPhone.TabIndex = 118
        '
        'm_TypeIDFilterCustNo
        '
        Me.m_TypeIDFilterCustNo.Location = New System.Drawing.Point(255, 55)
        Me.m_TypeIDFilterCustNo.Name = "m_TypeIDFilterCustNo"
        Me.m_TypeIDFilterCustNo.Size = New System.Drawing.Size(70, 20)
        Me.m_TypeIDFilterCustNo.TabIndex = 119
        '
        'm_TypeIDFilterName
        '
        Me.m_TypeIDFilterName.Location = New System.Drawing.Point(52, 55)
        Me.m_TypeIDFilterName.Name = "m_TypeIDFilterName"
        Me.m_TypeIDFilterName.Size = New System.Drawing.Size(150, 20)
        Me.m_TypeIDFilterName.TabIndex = 120
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabProFile)
        Me.TabControl1.Controls.Add(Me.TabHistory)
        Me.TabControl1.Controls.Add(Me.TabSales)
        Me.TabControl1.Controls.Add(Me.TabLostSales)
        Me.TabControl1.Controls.Add(Me.TabNotes)
        Me.TabControl1.Location = New System.Drawing.Point(12, 240)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(976, 440)
        Me.TabControl1.TabIndex = 121
        Me.TabControl1.SelectedIndex = 0
        '
        'FormHeader
        '
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.FormHeader.Location = New System.Drawing.Point(12, 30)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(600, 20)
        Me.FormHeader.TabIndex = 122
        Me.FormHeader.Text = "Make Selection"
        '
        'm_SalesCallHeader002
        '
        Me.m_SalesCallHeader002.AutoSize = True
        Me.m_SalesCallHeader002.Location = New System.Drawing.Point(326, 236)
        Me.m_SalesCallHeader002.Name = "m_SalesCallHeader002"
        Me.m_SalesCallHeader002.Size = New System.Drawing.Size(300, 13)
        Me.m_SalesCallHeader002.TabIndex = 123
        Me.m_SalesCallHeader002.Text = "Group B"
        '
        'C_doneb6CheckBox
        '
        Me.C_doneb6CheckBox.AutoSize = False
        Me.C_doneb6CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalesCallTranBindingSource, "c_doneb6", True))
        Me.C_doneb6CheckBox.Location = New System.Drawing.Point(326, 342)
        Me.C_doneb6CheckBox.Name = "C_doneb6CheckBox"
        Me.C_doneb6CheckBox.Size = New System.Drawing.Size(300, 15)
        Me.C_doneb6CheckBox.TabIndex = 124
        Me.C_doneb6CheckBox.Text = "b6."
        '
        'C_doneb5CheckBox
        '
        Me.C_doneb5CheckBox.AutoSize = False
        Me.C_doneb5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalesCallTranBindingSource, "c_doneb5", True))
        Me.C_doneb5CheckBox.Location = New System.Drawing.Point(326, 327)
        Me.C_doneb5CheckBox.Name = "C_doneb5CheckBox"
        Me.C_doneb5CheckBox.Size = New System.Drawing.Size(300, 15)
        Me.C_doneb5CheckBox.TabIndex = 125
        Me.C_doneb5CheckBox.Text = "b5."
        '
        'C_doneb4CheckBox
        '
        Me.C_doneb4CheckBox.AutoSize = False
        Me.C_doneb4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalesCallTranBindingSource, "c_doneb4", True))
        Me.C_doneb4CheckBox.Location = New System.Drawing.Point(326, 312)
        Me.C_doneb4CheckBox.Name = "C_doneb4CheckBox"
        Me.C_doneb4CheckBox.Size = New System.Drawing.Size(300, 15)
        Me.C_doneb4CheckBox.TabIndex = 126
        Me.C_doneb4CheckBox.Text = "b4."
        '
        'C_doneb3CheckBox
        '
        Me.C_doneb3CheckBox.AutoSize = False
        Me.C_doneb3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalesCallTranBindingSource, "c_doneb3", True))
        Me.C_doneb3CheckBox.Location = New System.Drawing.Point(326, 297)
        Me.C_doneb3CheckBox.Name = "C_doneb3CheckBox"
        Me.C_doneb3CheckBox.Size = New System.Drawing.Size(300, 15)
        Me.C_doneb3CheckBox.TabIndex = 127
        Me.C_doneb3CheckBox.Text = "b3."
        '
        'C_doneb2CheckBox
        '
        Me.C_doneb2CheckBox.AutoSize = False
        Me.C_doneb2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalesCallTranBindingSource, "c_doneb2", True))
        Me.C_doneb2CheckBox.Location = New System.Drawing.Point(326, 282)
        Me.C_doneb2CheckBox.Name = "C_doneb2CheckBox"
        Me.C_doneb2CheckBox.Size = New System.Drawing.Size(300, 15)
        Me.C_doneb2CheckBox.TabIndex = 128
        Me.C_doneb2CheckBox.Text = "b2."
        '
        'C_doneb1CheckBox
        '
        Me.C_doneb1CheckBox.AutoSize = False
        Me.C_doneb1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalesCallTranBindingSource, "c_doneb1", True))
        Me.C_doneb1CheckBox.Location = New System.Drawing.Point(326, 267)
        Me.C_doneb1CheckBox.Name = "C_doneb1CheckBox"
        Me.C_doneb1CheckBox.Size = New System.Drawing.Size(300, 15)
        Me.C_doneb1CheckBox.TabIndex = 129
        Me.C_doneb1CheckBox.Text = "b1."
        '
        'C_doneb0CheckBox
        '
        Me.C_doneb0CheckBox.AutoSize = False
        Me.C_doneb0CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalesCallTranBindingSource, "c_doneb0", True))
        Me.C_doneb0CheckBox.Location = New System.Drawing.Point(326, 252)
        Me.C_doneb0CheckBox.Name = "C_doneb0CheckBox"
        Me.C_doneb0CheckBox.Size = New System.Drawing.Size(300, 15)
        Me.C_doneb0CheckBox.TabIndex = 130
        Me.C_doneb0CheckBox.Text = "b0."
        '
        'C_doneb7CheckBox
        '
        Me.C_doneb7CheckBox.AutoSize = False
        Me.C_doneb7CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalesCallTranBindingSource, "c_doneb7", True))
        Me.C_doneb7CheckBox.Location = New System.Drawing.Point(326, 357)
        Me.C_doneb7CheckBox.Name = "C_doneb7CheckBox"
        Me.C_doneb7CheckBox.Size = New System.Drawing.Size(300, 15)
        Me.C_doneb7CheckBox.TabIndex = 131
        Me.C_doneb7CheckBox.Text = "b7."
        '
        'C_doneb9CheckBox
        '
        Me.C_doneb9CheckBox.AutoSize = False
        Me.C_doneb9CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalesCallTranBindingSource, "c_doneb9", True))
        Me.C_doneb9CheckBox.Location = New System.Drawing.Point(326, 387)
        Me.C_doneb9CheckBox.Name = "C_doneb9CheckBox"
        Me.C_doneb9CheckBox.Size = New System.Drawing.Size(300, 15)
        Me.C_doneb9CheckBox.TabIndex = 132
        Me.C_doneb9CheckBox.Text = "b9."
        '
        'C_doneb8CheckBox
        '
        Me.C_doneb8CheckBox.AutoSize = False
        Me.C_doneb8CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalesCallTranBindingSource, "c_doneb8", True))
        Me.C_doneb8CheckBox.Location = New System.Drawing.Point(326, 372)
        Me.C_doneb8CheckBox.Name = "C_doneb8CheckBox"
        Me.C_doneb8CheckBox.Size = New System.Drawing.Size(300, 15)
        Me.C_doneb8CheckBox.TabIndex = 133
        Me.C_doneb8CheckBox.Text = "b8."
        '
        'm_SalesCallHeader003
        '
        Me.m_SalesCallHeader003.AutoSize = True
        Me.m_SalesCallHeader003.Location = New System.Drawing.Point(646, 236)
        Me.m_SalesCallHeader003.Name = "m_SalesCallHeader003"
        Me.m_SalesCallHeader003.Size = New System.Drawing.Size(300, 13)
        Me.m_SalesCallHeader003.TabIndex = 134
        Me.m_SalesCallHeader003.Text = "Group C"
        '
        'C_donec5CheckBox
        '
        Me.C_donec5CheckBox.AutoSize = False
        Me.C_donec5CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalesCallTranBindingSource, "c_donec5", True))
        Me.C_donec5CheckBox.Location = New System.Drawing.Point(646, 327)
        Me.C_donec5CheckBox.Name = "C_donec5CheckBox"
        Me.C_donec5CheckBox.Size = New System.Drawing.Size(300, 15)
        Me.C_donec5CheckBox.TabIndex = 135
        Me.C_donec5CheckBox.Text = "c5."
        '
        'C_donec4CheckBox
        '
        Me.C_donec4CheckBox.AutoSize = False
        Me.C_donec4CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalesCallTranBindingSource, "c_donec4", True))
        Me.C_donec4CheckBox.Location = New System.Drawing.Point(646, 312)
        Me.C_donec4CheckBox.Name = "C_donec4CheckBox"
        Me.C_donec4CheckBox.Size = New System.Drawing.Size(300, 15)
        Me.C_donec4CheckBox.TabIndex = 136
        Me.C_donec4CheckBox.Text = "c4."
        '
        'C_donec3CheckBox
        '
        Me.C_donec3CheckBox.AutoSize = False
        Me.C_donec3CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalesCallTranBindingSource, "c_donec3", True))
        Me.C_donec3CheckBox.Location = New System.Drawing.Point(646, 297)
        Me.C_donec3CheckBox.Name = "C_donec3CheckBox"
        Me.C_donec3CheckBox.Size = New System.Drawing.Size(300, 15)
        Me.C_donec3CheckBox.TabIndex = 137
        Me.C_donec3CheckBox.Text = "c3."
        '
        'C_donec2CheckBox
        '
        Me.C_donec2CheckBox.AutoSize = False
        Me.C_donec2CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalesCallTranBindingSource, "c_donec2", True))
        Me.C_donec2CheckBox.Location = New System.Drawing.Point(646, 282)
        Me.C_donec2CheckBox.Name = "C_donec2CheckBox"
        Me.C_donec2CheckBox.Size = New System.Drawing.Size(300, 15)
        Me.C_donec2CheckBox.TabIndex = 138
        Me.C_donec2CheckBox.Text = "c2."
        '
        'C_donec1CheckBox
        '
        Me.C_donec1CheckBox.AutoSize = False
        Me.C_donec1CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalesCallTranBindingSource, "c_donec1", True))
        Me.C_donec1CheckBox.Location = New System.Drawing.Point(646, 267)
        Me.C_donec1CheckBox.Name = "C_donec1CheckBox"
        Me.C_donec1CheckBox.Size = New System.Drawing.Size(300, 15)
        Me.C_donec1CheckBox.TabIndex = 139
        Me.C_donec1CheckBox.Text = "c1."
        '
        'C_donec0CheckBox
        '
        Me.C_donec0CheckBox.AutoSize = False
        Me.C_donec0CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalesCallTranBindingSource, "c_donec0", True))
        Me.C_donec0CheckBox.Location = New System.Drawing.Point(646, 252)
        Me.C_donec0CheckBox.Name = "C_donec0CheckBox"
        Me.C_donec0CheckBox.Size = New System.Drawing.Size(300, 15)
        Me.C_donec0CheckBox.TabIndex = 140
        Me.C_donec0CheckBox.Text = "c0."
        '
        'C_donec9CheckBox
        '
        Me.C_donec9CheckBox.AutoSize = False
        Me.C_donec9CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalesCallTranBindingSource, "c_donec9", True))
        Me.C_donec9CheckBox.Location = New System.Drawing.Point(646, 387)
        Me.C_donec9CheckBox.Name = "C_donec9CheckBox"
        Me.C_donec9CheckBox.Size = New System.Drawing.Size(300, 15)
        Me.C_donec9CheckBox.TabIndex = 141
        Me.C_donec9CheckBox.Text = "c9."
        '
        'C_donec8CheckBox
        '
        Me.C_donec8CheckBox.AutoSize = False
        Me.C_donec8CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalesCallTranBindingSource, "c_donec8", True))
        Me.C_donec8CheckBox.Location = New System.Drawing.Point(646, 372)
        Me.C_donec8CheckBox.Name = "C_donec8CheckBox"
        Me.C_donec8CheckBox.Size = New System.Drawing.Size(300, 15)
        Me.C_donec8CheckBox.TabIndex = 142
        Me.C_donec8CheckBox.Text = "c8."
        '
        'C_donec7CheckBox
        '
        Me.C_donec7CheckBox.AutoSize = False
        Me.C_donec7CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalesCallTranBindingSource, "c_donec7", True))
        Me.C_donec7CheckBox.Location = New System.Drawing.Point(646, 357)
        Me.C_donec7CheckBox.Name = "C_donec7CheckBox"
        Me.C_donec7CheckBox.Size = New System.Drawing.Size(300, 15)
        Me.C_donec7CheckBox.TabIndex = 143
        Me.C_donec7CheckBox.Text = "c7."
        '
        'C_donec6CheckBox
        '
        Me.C_donec6CheckBox.AutoSize = False
        Me.C_donec6CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.SalesCallTranBindingSource, "c_donec6", True))
        Me.C_donec6CheckBox.Location = New System.Drawing.Point(646, 342)
        Me.C_donec6CheckBox.Name = "C_donec6CheckBox"
        Me.C_donec6CheckBox.Size = New System.Drawing.Size(300, 15)
        Me.C_donec6CheckBox.TabIndex = 144
        Me.C_donec6CheckBox.Text = "c6."
        '
        'CmdSlsCallCancel
        '
        Me.CmdSlsCallCancel.Location = New System.Drawing.Point(872, 130)
        Me.CmdSlsCallCancel.Name = "CmdSlsCallCancel"
        Me.CmdSlsCallCancel.Size = New System.Drawing.Size(85, 23)
        Me.CmdSlsCallCancel.TabIndex = 145
        Me.CmdSlsCallCancel.Text = "Cancel Call"
        Me.CmdSlsCallCancel.UseVisualStyleBackColor = True
        '
        'CmdSlsCallApply
        '
        Me.CmdSlsCallApply.Location = New System.Drawing.Point(781, 130)
        Me.CmdSlsCallApply.Name = "CmdSlsCallApply"
        Me.CmdSlsCallApply.Size = New System.Drawing.Size(85, 23)
        Me.CmdSlsCallApply.TabIndex = 146
        Me.CmdSlsCallApply.Text = "Apply Call"
        Me.CmdSlsCallApply.UseVisualStyleBackColor = True
        '
        'CmdSlsCallNew
        '
        Me.CmdSlsCallNew.Location = New System.Drawing.Point(690, 130)
        Me.CmdSlsCallNew.Name = "CmdSlsCallNew"
        Me.CmdSlsCallNew.Size = New System.Drawing.Size(85, 23)
        Me.CmdSlsCallNew.TabIndex = 147
        Me.CmdSlsCallNew.Text = "New Call"
        Me.CmdSlsCallNew.UseVisualStyleBackColor = True
        '
        'm_TypeIDFilterTerr
        '
        Me.m_TypeIDFilterTerr.Location = New System.Drawing.Point(540, 55)
        Me.m_TypeIDFilterTerr.Name = "m_TypeIDFilterTerr"
        Me.m_TypeIDFilterTerr.Size = New System.Drawing.Size(50, 20)
        Me.m_TypeIDFilterTerr.TabIndex = 148
        '
        'm_SalesCallHeader004
        '
        Me.m_SalesCallHeader004.AutoSize = True
        Me.m_SalesCallHeader004.Location = New System.Drawing.Point(726, 130)
        Me.m_SalesCallHeader004.Name = "m_SalesCallHeader004"
        Me.m_SalesCallHeader004.Size = New System.Drawing.Size(230, 13)
        Me.m_SalesCallHeader004.TabIndex = 149
        Me.m_SalesCallHeader004.Text = "Call Types"
        '
        'RectangleShape12
        '
        Me.RectangleShape12.CornerRadius = 5
        Me.RectangleShape12.Location = New System.Drawing.Point(720, 4)
        Me.RectangleShape12.Name = "RectangleShape12"
        Me.RectangleShape12.Size = New System.Drawing.Size(240, 80)
        '
        'RectangleShape13
        '
        Me.RectangleShape13.CornerRadius = 5
        Me.RectangleShape13.Location = New System.Drawing.Point(720, 90)
        Me.RectangleShape13.Name = "RectangleShape13"
        Me.RectangleShape13.Size = New System.Drawing.Size(240, 30)
        '
        'RectangleShape14
        '
        Me.RectangleShape14.CornerRadius = 5
        Me.RectangleShape14.Location = New System.Drawing.Point(720, 126)
        Me.RectangleShape14.Name = "RectangleShape14"
        Me.RectangleShape14.Size = New System.Drawing.Size(240, 250)
        '
        'Label200
        '
        Label200.AutoSize = True
        Label200.Location = New System.Drawing.Point(12, 58)
        Label200.Name = "Label200"
        Label200.Size = New System.Drawing.Size(60, 13)
        Label200.Text = "Name"
        '
        'Label201
        '
        Label201.AutoSize = True
        Label201.Location = New System.Drawing.Point(212, 58)
        Label201.Name = "Label201"
        Label201.Size = New System.Drawing.Size(60, 13)
        Label201.Text = "Cust #"
        '
        'Label202
        '
        Label202.AutoSize = True
        Label202.Location = New System.Drawing.Point(335, 58)
        Label202.Name = "Label202"
        Label202.Size = New System.Drawing.Size(60, 13)
        Label202.Text = "Phone"
        '
        'Label203
        '
        Label203.AutoSize = True
        Label203.Location = New System.Drawing.Point(487, 58)
        Label203.Name = "Label203"
        Label203.Size = New System.Drawing.Size(60, 13)
        Label203.Text = "Territory"
        '
        'Label204
        '
        Label204.AutoSize = True
        Label204.Location = New System.Drawing.Point(6, 11)
        Label204.Name = "Label204"
        Label204.Size = New System.Drawing.Size(60, 13)
        Label204.Text = "Ship #"
        '
        'Label205
        '
        Label205.AutoSize = True
        Label205.Location = New System.Drawing.Point(6, 36)
        Label205.Name = "Label205"
        Label205.Size = New System.Drawing.Size(60, 13)
        Label205.Text = "Company"
        '
        'Label206
        '
        Label206.AutoSize = True
        Label206.Location = New System.Drawing.Point(6, 61)
        Label206.Name = "Label206"
        Label206.Size = New System.Drawing.Size(60, 13)
        Label206.Text = "Address 1"
        '
        'Label207
        '
        Label207.AutoSize = True
        Label207.Location = New System.Drawing.Point(6, 86)
        Label207.Name = "Label207"
        Label207.Size = New System.Drawing.Size(60, 13)
        Label207.Text = "Address 2"
        '
        'Label208
        '
        Label208.AutoSize = True
        Label208.Location = New System.Drawing.Point(6, 111)
        Label208.Name = "Label208"
        Label208.Size = New System.Drawing.Size(60, 13)
        Label208.Text = "Address 3"
        '
        'Label209
        '
        Label209.AutoSize = True
        Label209.Location = New System.Drawing.Point(6, 136)
        Label209.Name = "Label209"
        Label209.Size = New System.Drawing.Size(60, 13)
        Label209.Text = "Address 4"
        '
        'Label210
        '
        Label210.AutoSize = True
        Label210.Location = New System.Drawing.Point(6, 161)
        Label210.Name = "Label210"
        Label210.Size = New System.Drawing.Size(60, 13)
        Label210.Text = "Zip"
        '
        'Label211
        '
        Label211.AutoSize = True
        Label211.Location = New System.Drawing.Point(6, 186)
        Label211.Name = "Label211"
        Label211.Size = New System.Drawing.Size(60, 13)
        Label211.Text = "City"
        '
        'Label212
        '
        Label212.AutoSize = True
        Label212.Location = New System.Drawing.Point(6, 211)
        Label212.Name = "Label212"
        Label212.Size = New System.Drawing.Size(60, 13)
        Label212.Text = "State"
        '
        'Label213
        '
        Label213.AutoSize = True
        Label213.Location = New System.Drawing.Point(6, 236)
        Label213.Name = "Label213"
        Label213.Size = New System.Drawing.Size(60, 13)
        Label213.Text = "Contact"
        '
        'Label214
        '
        Label214.AutoSize = True
        Label214.Location = New System.Drawing.Point(6, 261)
        Label214.Name = "Label214"
        Label214.Size = New System.Drawing.Size(60, 13)
        Label214.Text = "Phone"
        '
        'Label215
        '
        Label215.AutoSize = True
        Label215.Location = New System.Drawing.Point(6, 286)
        Label215.Name = "Label215"
        Label215.Size = New System.Drawing.Size(60, 13)
        Label215.Text = "Toll Free"
        '
        'Label216
        '
        Label216.AutoSize = True
        Label216.Location = New System.Drawing.Point(6, 311)
        Label216.Name = "Label216"
        Label216.Size = New System.Drawing.Size(60, 13)
        Label216.Text = "Fax"
        '
        'Label217
        '
        Label217.AutoSize = True
        Label217.Location = New System.Drawing.Point(6, 336)
        Label217.Name = "Label217"
        Label217.Size = New System.Drawing.Size(60, 13)
        Label217.Text = "Mobile"
        '
        'Label218
        '
        Label218.AutoSize = True
        Label218.Location = New System.Drawing.Point(6, 361)
        Label218.Name = "Label218"
        Label218.Size = New System.Drawing.Size(60, 13)
        Label218.Text = "E-Mail"
        '
        'Label219
        '
        Label219.AutoSize = True
        Label219.Location = New System.Drawing.Point(246, 11)
        Label219.Name = "Label219"
        Label219.Size = New System.Drawing.Size(60, 13)
        Label219.Text = "Website"
        '
        'Label220
        '
        Label220.AutoSize = True
        Label220.Location = New System.Drawing.Point(246, 36)
        Label220.Name = "Label220"
        Label220.Size = New System.Drawing.Size(60, 13)
        Label220.Text = "Mail Name"
        '
        'Label221
        '
        Label221.AutoSize = True
        Label221.Location = New System.Drawing.Point(246, 61)
        Label221.Name = "Label221"
        Label221.Size = New System.Drawing.Size(60, 13)
        Label221.Text = "Class"
        '
        'Label222
        '
        Label222.AutoSize = True
        Label222.Location = New System.Drawing.Point(246, 86)
        Label222.Name = "Label222"
        Label222.Size = New System.Drawing.Size(60, 13)
        Label222.Text = "Territory"
        '
        'Label223
        '
        Label223.AutoSize = True
        Label223.Location = New System.Drawing.Point(246, 111)
        Label223.Name = "Label223"
        Label223.Size = New System.Drawing.Size(60, 13)
        Label223.Text = "Tax Code"
        '
        'Label224
        '
        Label224.AutoSize = True
        Label224.Location = New System.Drawing.Point(246, 136)
        Label224.Name = "Label224"
        Label224.Size = New System.Drawing.Size(60, 13)
        Label224.Text = "Ship Via"
        '
        'Label225
        '
        Label225.AutoSize = True
        Label225.Location = New System.Drawing.Point(246, 161)
        Label225.Name = "Label225"
        Label225.Size = New System.Drawing.Size(60, 13)
        Label225.Text = "Warehouse"
        '
        'Label226
        '
        Label226.AutoSize = True
        Label226.Location = New System.Drawing.Point(246, 186)
        Label226.Name = "Label226"
        Label226.Size = New System.Drawing.Size(60, 13)
        Label226.Text = "Route 1"
        '
        'Label227
        '
        Label227.AutoSize = True
        Label227.Location = New System.Drawing.Point(246, 211)
        Label227.Name = "Label227"
        Label227.Size = New System.Drawing.Size(60, 13)
        Label227.Text = "Route 2"
        '
        'Label228
        '
        Label228.AutoSize = True
        Label228.Location = New System.Drawing.Point(246, 236)
        Label228.Name = "Label228"
        Label228.Size = New System.Drawing.Size(60, 13)
        Label228.Text = "Route 3"
        '
        'Label229
        '
        Label229.AutoSize = True
        Label229.Location = New System.Drawing.Point(246, 261)
        Label229.Name = "Label229"
        Label229.Size = New System.Drawing.Size(60, 13)
        Label229.Text = "Route 4"
        '
        'Label230
        '
        Label230.AutoSize = True
        Label230.Location = New System.Drawing.Point(246, 286)
        Label230.Name = "Label230"
        Label230.Size = New System.Drawing.Size(60, 13)
        Label230.Text = "Route 5"
        '
        'Label231
        '
        Label231.AutoSize = True
        Label231.Location = New System.Drawing.Point(246, 311)
        Label231.Name = "Label231"
        Label231.Size = New System.Drawing.Size(60, 13)
        Label231.Text = "Map Code"
        '
        'Label232
        '
        Label232.AutoSize = True
        Label232.Location = New System.Drawing.Point(246, 336)
        Label232.Name = "Label232"
        Label232.Size = New System.Drawing.Size(60, 13)
        Label232.Text = "Owner"
        '
        'Label233
        '
        Label233.AutoSize = True
        Label233.Location = New System.Drawing.Point(246, 361)
        Label233.Name = "Label233"
        Label233.Size = New System.Drawing.Size(60, 13)
        Label233.Text = "Manager"
        '
        'Label234
        '
        Label234.AutoSize = True
        Label234.Location = New System.Drawing.Point(486, 11)
        Label234.Name = "Label234"
        Label234.Size = New System.Drawing.Size(60, 13)
        Label234.Text = "Framer"
        '
        'Label235
        '
        Label235.AutoSize = True
        Label235.Location = New System.Drawing.Point(486, 36)
        Label235.Name = "Label235"
        Label235.Size = New System.Drawing.Size(60, 13)
        Label235.Text = "Other"
        '
        'Label236
        '
        Label236.AutoSize = True
        Label236.Location = New System.Drawing.Point(486, 61)
        Label236.Name = "Label236"
        Label236.Size = New System.Drawing.Size(60, 13)
        Label236.Text = "Bus. Hours"
        '
        'Label237
        '
        Label237.AutoSize = True
        Label237.Location = New System.Drawing.Point(486, 86)
        Label237.Name = "Label237"
        Label237.Size = New System.Drawing.Size(60, 13)
        Label237.Text = "Call Weeks"
        '
        'Label238
        '
        Label238.AutoSize = True
        Label238.Location = New System.Drawing.Point(486, 111)
        Label238.Name = "Label238"
        Label238.Size = New System.Drawing.Size(60, 13)
        Label238.Text = "Next Call"
        '
        'Label239
        '
        Label239.AutoSize = True
        Label239.Location = New System.Drawing.Point(486, 136)
        Label239.Name = "Label239"
        Label239.Size = New System.Drawing.Size(60, 13)
        Label239.Text = "Last Call"
        '
        'Label240
        '
        Label240.AutoSize = True
        Label240.Location = New System.Drawing.Point(486, 161)
        Label240.Name = "Label240"
        Label240.Size = New System.Drawing.Size(60, 13)
        Label240.Text = "Added"
        '
        'Label241
        '
        Label241.AutoSize = True
        Label241.Location = New System.Drawing.Point(486, 186)
        Label241.Name = "Label241"
        Label241.Size = New System.Drawing.Size(60, 13)
        Label241.Text = "Updated"
        '
        'Label242
        '
        Label242.AutoSize = True
        Label242.Location = New System.Drawing.Point(486, 211)
        Label242.Name = "Label242"
        Label242.Size = New System.Drawing.Size(60, 13)
        Label242.Text = "Last Sync"
        '
        'Label243
        '
        Label243.AutoSize = True
        Label243.Location = New System.Drawing.Point(486, 236)
        Label243.Name = "Label243"
        Label243.Size = New System.Drawing.Size(60, 13)
        Label243.Text = "Sort Name"
        '
        'Label244
        '
        Label244.AutoSize = True
        Label244.Location = New System.Drawing.Point(486, 261)
        Label244.Name = "Label244"
        Label244.Size = New System.Drawing.Size(60, 13)
        Label244.Text = "Cust #"
        '
        'Label245
        '
        Label245.AutoSize = True
        Label245.Location = New System.Drawing.Point(486, 286)
        Label245.Name = "Label245"
        Label245.Size = New System.Drawing.Size(60, 13)
        Label245.Text = "Note"
        '
        'Label246
        '
        Label246.AutoSize = True
        Label246.Location = New System.Drawing.Point(486, 311)
        Label246.Name = "Label246"
        Label246.Size = New System.Drawing.Size(60, 13)
        Label246.Text = "Misc 1"
        '
        'Label247
        '
        Label247.AutoSize = True
        Label247.Location = New System.Drawing.Point(486, 336)
        Label247.Name = "Label247"
        Label247.Size = New System.Drawing.Size(60, 13)
        Label247.Text = "Misc 2"
        '
        'Label248
        '
        Label248.AutoSize = True
        Label248.Location = New System.Drawing.Point(486, 361)
        Label248.Name = "Label248"
        Label248.Size = New System.Drawing.Size(60, 13)
        Label248.Text = "Misc 3"
        '
        'Label249
        '
        Label249.AutoSize = True
        Label249.Location = New System.Drawing.Point(726, 11)
        Label249.Name = "Label249"
        Label249.Size = New System.Drawing.Size(60, 13)
        Label249.Text = "Misc 4"
        '
        'Label250
        '
        Label250.AutoSize = True
        Label250.Location = New System.Drawing.Point(6, 135)
        Label250.Name = "Label250"
        Label250.Size = New System.Drawing.Size(60, 13)
        Label250.Text = "Posted"
        '
        'Label251
        '
        Label251.AutoSize = True
        Label251.Location = New System.Drawing.Point(226, 135)
        Label251.Name = "Label251"
        Label251.Size = New System.Drawing.Size(60, 13)
        Label251.Text = "Salesman"
        '
        'Label252
        '
        Label252.AutoSize = True
        Label252.Location = New System.Drawing.Point(6, 161)
        Label252.Name = "Label252"
        Label252.Size = New System.Drawing.Size(60, 13)
        Label252.Text = "Note 1"
        '
        'Label253
        '
        Label253.AutoSize = True
        Label253.Location = New System.Drawing.Point(6, 186)
        Label253.Name = "Label253"
        Label253.Size = New System.Drawing.Size(60, 13)
        Label253.Text = "Note 2"
        '
        'Label254
        '
        Label254.AutoSize = True
        Label254.Location = New System.Drawing.Point(6, 211)
        Label254.Name = "Label254"
        Label254.Size = New System.Drawing.Size(60, 13)
        Label254.Text = "Note 3"
        '
        'Label255
        '
        Label255.AutoSize = True
        Label255.Location = New System.Drawing.Point(6, 11)
        Label255.Name = "Label255"
        Label255.Size = New System.Drawing.Size(60, 13)
        Label255.Text = "From"
        '
        'Label256
        '
        Label256.AutoSize = True
        Label256.Location = New System.Drawing.Point(175, 11)
        Label256.Name = "Label256"
        Label256.Size = New System.Drawing.Size(60, 13)
        Label256.Text = "To"
        '
        'Label257
        '
        Label257.AutoSize = True
        Label257.Location = New System.Drawing.Point(330, 11)
        Label257.Name = "Label257"
        Label257.Size = New System.Drawing.Size(60, 13)
        Label257.Text = "Item #"
        '
        'Label258
        '
        Label258.AutoSize = True
        Label258.Location = New System.Drawing.Point(600, 388)
        Label258.Name = "Label258"
        Label258.Size = New System.Drawing.Size(60, 13)
        Label258.Text = "Total Qty"
        '
        'Label259
        '
        Label259.AutoSize = True
        Label259.Location = New System.Drawing.Point(770, 388)
        Label259.Name = "Label259"
        Label259.Size = New System.Drawing.Size(60, 13)
        Label259.Text = "Total Amount"
        '
        'Label260
        '
        Label260.AutoSize = True
        Label260.Location = New System.Drawing.Point(6, 11)
        Label260.Name = "Label260"
        Label260.Size = New System.Drawing.Size(60, 13)
        Label260.Text = "From"
        '
        'Label261
        '
        Label261.AutoSize = True
        Label261.Location = New System.Drawing.Point(175, 11)
        Label261.Name = "Label261"
        Label261.Size = New System.Drawing.Size(60, 13)
        Label261.Text = "To"
        '
        'Label262
        '
        Label262.AutoSize = True
        Label262.Location = New System.Drawing.Point(330, 11)
        Label262.Name = "Label262"
        Label262.Size = New System.Drawing.Size(60, 13)
        Label262.Text = "Item #"
        '
        'Label263
        '
        Label263.AutoSize = True
        Label263.Location = New System.Drawing.Point(600, 388)
        Label263.Name = "Label263"
        Label263.Size = New System.Drawing.Size(60, 13)
        Label263.Text = "Total Qty"
        '
        'Label264
        '
        Label264.AutoSize = True
        Label264.Location = New System.Drawing.Point(770, 388)
        Label264.Name = "Label264"
        Label264.Size = New System.Drawing.Size(60, 13)
        Label264.Text = "Total Amount"
        '
        'Label265
        '
        Label265.AutoSize = True
        Label265.Location = New System.Drawing.Point(6, 13)
        Label265.Name = "Label265"
        Label265.Size = New System.Drawing.Size(60, 13)
        Label265.Text = "Comment 1"
        '
        'Label266
        '
        Label266.AutoSize = True
        Label266.Location = New System.Drawing.Point(6, 41)
        Label266.Name = "Label266"
        Label266.Size = New System.Drawing.Size(60, 13)
        Label266.Text = "Comment 2"
        '
        'Label267
        '
        Label267.AutoSize = True
        Label267.Location = New System.Drawing.Point(6, 69)
        Label267.Name = "Label267"
        Label267.Size = New System.Drawing.Size(60, 13)
        Label267.Text = "Comment 3"
        '
        'Label268
        '
        Label268.AutoSize = True
        Label268.Location = New System.Drawing.Point(6, 97)
        Label268.Name = "Label268"
        Label268.Size = New System.Drawing.Size(60, 13)
        Label268.Text = "Hot Notes"
        '
        'Label269
        '
        Label269.AutoSize = True
        Label269.Location = New System.Drawing.Point(6, 143)
        Label269.Name = "Label269"
        Label269.Size = New System.Drawing.Size(60, 13)
        Label269.Text = "MD Vendor"
        '
        'Label270
        '
        Label270.AutoSize = True
        Label270.Location = New System.Drawing.Point(6, 171)
        Label270.Name = "Label270"
        Label270.Size = New System.Drawing.Size(60, 13)
        Label270.Text = "GL Vendor"
        '
        'Label271
        '
        Label271.AutoSize = True
        Label271.Location = New System.Drawing.Point(6, 199)
        Label271.Name = "Label271"
        Label271.Size = New System.Drawing.Size(60, 13)
        Label271.Text = "MB Vendor"
        '
        'Label272
        '
        Label272.AutoSize = True
        Label272.Location = New System.Drawing.Point(6, 227)
        Label272.Name = "Label272"
        Label272.Size = New System.Drawing.Size(60, 13)
        Label272.Text = "FB Vendor"
        '
        'TabProFile
        '
        Me.TabProFile.Controls.Add(Label249)
        Me.TabProFile.Controls.Add(Label248)
        Me.TabProFile.Controls.Add(Label247)
        Me.TabProFile.Controls.Add(Label246)
        Me.TabProFile.Controls.Add(Label245)
        Me.TabProFile.Controls.Add(Label244)
        Me.TabProFile.Controls.Add(Label243)
        Me.TabProFile.Controls.Add(Label242)
        Me.TabProFile.Controls.Add(Label241)
        Me.TabProFile.Controls.Add(Label240)
        Me.TabProFile.Controls.Add(Label239)
        Me.TabProFile.Controls.Add(Label238)
        Me.TabProFile.Controls.Add(Label237)
        Me.TabProFile.Controls.Add(Label236)
        Me.TabProFile.Controls.Add(Label235)
        Me.TabProFile.Controls.Add(Label234)
        Me.TabProFile.Controls.Add(Label233)
        Me.TabProFile.Controls.Add(Label232)
        Me.TabProFile.Controls.Add(Label231)
        Me.TabProFile.Controls.Add(Label230)
        Me.TabProFile.Controls.Add(Label229)
        Me.TabProFile.Controls.Add(Label228)
        Me.TabProFile.Controls.Add(Label227)
        Me.TabProFile.Controls.Add(Label226)
        Me.TabProFile.Controls.Add(Label225)
        Me.TabProFile.Controls.Add(Label224)
        Me.TabProFile.Controls.Add(Label223)
        Me.TabProFile.Controls.Add(Label222)
        Me.TabProFile.Controls.Add(Label221)
        Me.TabProFile.Controls.Add(Label220)
        Me.TabProFile.Controls.Add(Label219)
        Me.TabProFile.Controls.Add(Label218)
        Me.TabProFile.Controls.Add(Label217)
        Me.TabProFile.Controls.Add(Label216)
        Me.TabProFile.Controls.Add(Label215)
        Me.TabProFile.Controls.Add(Label214)
        Me.TabProFile.Controls.Add(Label213)
        Me.TabProFile.Controls.Add(Label212)
        Me.TabProFile.Controls.Add(Label211)
        Me.TabProFile.Controls.Add(Label210)
        Me.TabProFile.Controls.Add(Label209)
        Me.TabProFile.Controls.Add(Label208)
        Me.TabProFile.Controls.Add(Label207)
        Me.TabProFile.Controls.Add(Label206)
        Me.TabProFile.Controls.Add(Label205)
        Me.TabProFile.Controls.Add(Label204)
        Me.TabProFile.Controls.Add(Me.m_SalesCallHeader004)
        Me.TabProFile.Controls.Add(Me.C_emailShipToTextBox)
        Me.TabProFile.Controls.Add(Me.C_websiteShipToTextBox)
        Me.TabProFile.Controls.Add(Me.C_classShipToTextBox)
        Me.TabProFile.Controls.Add(Me.C_mapcodeTextBox)
        Me.TabProFile.Controls.Add(Me.C_maillistShipToCheckBox)
        Me.TabProFile.Controls.Add(Me.C_mailnameShipToTextBox)
        Me.TabProFile.Controls.Add(Me.C_emaillistShipToCheckBox)
        Me.TabProFile.Controls.Add(Me.eMailShipToCmd)
        Me.TabProFile.Controls.Add(Me.ShapeContainer2)
        Me.TabProFile.Controls.Add(Me.C_type1CheckBox)
        Me.TabProFile.Controls.Add(Me.C_type2CheckBox)
        Me.TabProFile.Controls.Add(Me.C_type3CheckBox)
        Me.TabProFile.Controls.Add(Me.C_type4CheckBox)
        Me.TabProFile.Controls.Add(Me.C_type5CheckBox)
        Me.TabProFile.Controls.Add(Me.C_type6CheckBox)
        Me.TabProFile.Controls.Add(Me.C_type7CheckBox)
        Me.TabProFile.Controls.Add(Me.C_type8CheckBox)
        Me.TabProFile.Controls.Add(Me.C_type9CheckBox)
        Me.TabProFile.Controls.Add(Me.C_type10CheckBox)
        Me.TabProFile.Controls.Add(Me.C_ownerTextBox)
        Me.TabProFile.Controls.Add(Me.C_managerTextBox)
        Me.TabProFile.Controls.Add(Me.C_ncdateDateTimePicker)
        Me.TabProFile.Controls.Add(Me.C_bushoursTextBox)
        Me.TabProFile.Controls.Add(Me.C_weekincTextBox)
        Me.TabProFile.Controls.Add(Me.C_lcdateTextBox)
        Me.TabProFile.Controls.Add(Me.C_activeShipToCheckBox)
        Me.TabProFile.Controls.Add(Me.C_addr1ShipToTextBox)
        Me.TabProFile.Controls.Add(Me.C_addr2ShipToTextBox)
        Me.TabProFile.Controls.Add(Me.C_addr3ShipToTextBox)
        Me.TabProFile.Controls.Add(Me.C_addr4ShipToTextBox)
        Me.TabProFile.Controls.Add(Me.C_cityShipToTextBox)
        Me.TabProFile.Controls.Add(Me.C_zipShipToTextBox)
        Me.TabProFile.Controls.Add(Me.C_stateShipToTextBox)
        Me.TabProFile.Controls.Add(Me.C_contactShipToTextBox)
        Me.TabProFile.Controls.Add(Me.C_locphoneShipToTextBox)
        Me.TabProFile.Controls.Add(Me.C_tolphoneShipToTextBox)
        Me.TabProFile.Controls.Add(Me.C_locfaxphoneShipToTextBox)
        Me.TabProFile.Controls.Add(Me.C_mobilephoneShipToTextBox)
        Me.TabProFile.Controls.Add(Me.C_companyShipToTextBox)
        Me.TabProFile.Controls.Add(Me.C_route1TextBox)
        Me.TabProFile.Controls.Add(Me.C_route2TextBox)
        Me.TabProFile.Controls.Add(Me.C_route3TextBox)
        Me.TabProFile.Controls.Add(Me.C_route4TextBox)
        Me.TabProFile.Controls.Add(Me.C_route5TextBox)
        Me.TabProFile.Controls.Add(Me.C_terrcodeTextBox)
        Me.TabProFile.Controls.Add(Me.C_taxcodeTextBox)
        Me.TabProFile.Controls.Add(Me.C_shipviaComboBox)
        Me.TabProFile.Controls.Add(Me.C_misc5ShipToWarehouseComboBox)
        Me.TabProFile.Controls.Add(Me.C_shipnoTextBox)
        Me.TabProFile.Controls.Add(Me.C_custnoShipToTextBox)
        Me.TabProFile.Controls.Add(Me.C_selnameShipToTextBox)
        Me.TabProFile.Controls.Add(Me.C_lstsyncShipToTextBox)
        Me.TabProFile.Controls.Add(Me.C_otherTextBox)
        Me.TabProFile.Controls.Add(Me.C_misc1ShipToTextBox)
        Me.TabProFile.Controls.Add(Me.C_dteaddedShipToTextBox)
        Me.TabProFile.Controls.Add(Me.C_framerTextBox)
        Me.TabProFile.Controls.Add(Me.C_noteShipToTextBox)
        Me.TabProFile.Controls.Add(Me.C_misc2ShipToTextBox)
        Me.TabProFile.Controls.Add(Me.C_dteupdatedShipToTextBox)
        Me.TabProFile.Controls.Add(Me.C_misc3ShipToTextBox)
        Me.TabProFile.Controls.Add(Me.Label93)
        Me.TabProFile.Controls.Add(Me.C_misc4ShipToTextBox)
        Me.TabProFile.Location = New System.Drawing.Point(4, 22)
        Me.TabProFile.Name = "TabProFile"
        Me.TabProFile.Padding = New System.Windows.Forms.Padding(3)
        Me.TabProFile.Size = New System.Drawing.Size(968, 414)
        Me.TabProFile.TabIndex = 0
        Me.TabProFile.Text = "ProFile"
        Me.TabProFile.UseVisualStyleBackColor = True
        '
        'TabHistory
        '
        Me.TabHistory.Controls.Add(Label254)
        Me.TabHistory.Controls.Add(Label253)
        Me.TabHistory.Controls.Add(Label252)
        Me.TabHistory.Controls.Add(Label251)
        Me.TabHistory.Controls.Add(Label250)
        Me.TabHistory.Controls.Add(Me.CmdSlsCallNew)
        Me.TabHistory.Controls.Add(Me.CmdSlsCallApply)
        Me.TabHistory.Controls.Add(Me.CmdSlsCallCancel)
        Me.TabHistory.Controls.Add(Me.C_donec6CheckBox)
        Me.TabHistory.Controls.Add(Me.C_donec7CheckBox)
        Me.TabHistory.Controls.Add(Me.C_donec8CheckBox)
        Me.TabHistory.Controls.Add(Me.C_donec9CheckBox)
        Me.TabHistory.Controls.Add(Me.C_donec0CheckBox)
        Me.TabHistory.Controls.Add(Me.C_donec1CheckBox)
        Me.TabHistory.Controls.Add(Me.C_donec2CheckBox)
        Me.TabHistory.Controls.Add(Me.C_donec3CheckBox)
        Me.TabHistory.Controls.Add(Me.C_donec4CheckBox)
        Me.TabHistory.Controls.Add(Me.C_donec5CheckBox)
        Me.TabHistory.Controls.Add(Me.m_SalesCallHeader003)
        Me.TabHistory.Controls.Add(Me.C_doneb8CheckBox)
        Me.TabHistory.Controls.Add(Me.C_doneb9CheckBox)
        Me.TabHistory.Controls.Add(Me.C_doneb7CheckBox)
        Me.TabHistory.Controls.Add(Me.C_doneb0CheckBox)
        Me.TabHistory.Controls.Add(Me.C_doneb1CheckBox)
        Me.TabHistory.Controls.Add(Me.C_doneb2CheckBox)
        Me.TabHistory.Controls.Add(Me.C_doneb3CheckBox)
        Me.TabHistory.Controls.Add(Me.C_doneb4CheckBox)
        Me.TabHistory.Controls.Add(Me.C_doneb5CheckBox)
        Me.TabHistory.Controls.Add(Me.C_doneb6CheckBox)
        Me.TabHistory.Controls.Add(Me.m_SalesCallHeader002)
        Me.TabHistory.Controls.Add(Me.m_SalesCallHeader001)
        Me.TabHistory.Controls.Add(Me.C_donea7CheckBox)
        Me.TabHistory.Controls.Add(Me.C_donea8CheckBox)
        Me.TabHistory.Controls.Add(Me.C_donea9CheckBox)
        Me.TabHistory.Controls.Add(Me.C_donea2CheckBox)
        Me.TabHistory.Controls.Add(Me.C_donea3CheckBox)
        Me.TabHistory.Controls.Add(Me.C_donea4CheckBox)
        Me.TabHistory.Controls.Add(Me.C_donea5CheckBox)
        Me.TabHistory.Controls.Add(Me.C_donea6CheckBox)
        Me.TabHistory.Controls.Add(Me.C_donea0CheckBox)
        Me.TabHistory.Controls.Add(Me.C_donea1CheckBox)
        Me.TabHistory.Controls.Add(Me.CmdSalesCallNote1)
        Me.TabHistory.Controls.Add(Me.CmdSalesCallNote2)
        Me.TabHistory.Controls.Add(Me.CmdSalesCallNote3)
        Me.TabHistory.Controls.Add(Me.C_SlsCall_note4TextBox)
        Me.TabHistory.Controls.Add(Me.C_SlsCall_note1TextBox)
        Me.TabHistory.Controls.Add(Me.C_SlsCall_note2TextBox)
        Me.TabHistory.Controls.Add(Me.C_SlsCall_note3TextBox)
        Me.TabHistory.Controls.Add(Me.C_SlsCall_custnoTextBox)
        Me.TabHistory.Controls.Add(Me.C_SlsCall_shipnoTextBox)
        Me.TabHistory.Controls.Add(Me.C_SlsCall_dtepostedDateTimePicker)
        Me.TabHistory.Controls.Add(Me.C_SlsCall_salesmanTextBox)
        Me.TabHistory.Controls.Add(Me.C_SlsCall_terrcodeTextBox)
        Me.TabHistory.Controls.Add(Me.C_SlsCall_keyidTextBox)
        Me.TabHistory.Controls.Add(Me.C_SlsCall_warehouseTextBox)
        Me.TabHistory.Controls.Add(Me.SalesCallTranDataGridView)
        Me.TabHistory.Location = New System.Drawing.Point(4, 22)
        Me.TabHistory.Name = "TabHistory"
        Me.TabHistory.Padding = New System.Windows.Forms.Padding(3)
        Me.TabHistory.Size = New System.Drawing.Size(968, 414)
        Me.TabHistory.TabIndex = 1
        Me.TabHistory.Text = "Sales Calls"
        Me.TabHistory.UseVisualStyleBackColor = True
        '
        'TabSales
        '
        Me.TabSales.Controls.Add(Label259)
        Me.TabSales.Controls.Add(Label258)
        Me.TabSales.Controls.Add(Label257)
        Me.TabSales.Controls.Add(Label256)
        Me.TabSales.Controls.Add(Label255)
        Me.TabSales.Controls.Add(Me.SalesFrom_DateTimePicker)
        Me.TabSales.Controls.Add(Me.SalesTo_DateTimePicker)
        Me.TabSales.Controls.Add(Me.SalesCmdSetFilter)
        Me.TabSales.Controls.Add(Me.SalesItemNoFilter)
        Me.TabSales.Controls.Add(Me.m_TotSalesQty)
        Me.TabSales.Controls.Add(Me.m_TotSalesAmt)
        Me.TabSales.Controls.Add(Me.DetailsDataGridView)
        Me.TabSales.Location = New System.Drawing.Point(4, 22)
        Me.TabSales.Name = "TabSales"
        Me.TabSales.Padding = New System.Windows.Forms.Padding(3)
        Me.TabSales.Size = New System.Drawing.Size(968, 414)
        Me.TabSales.TabIndex = 2
        Me.TabSales.Text = "Sales"
        Me.TabSales.UseVisualStyleBackColor = True
        '
        'TabLostSales
        '
        Me.TabLostSales.Controls.Add(Label264)
        Me.TabLostSales.Controls.Add(Label263)
        Me.TabLostSales.Controls.Add(Label262)
        Me.TabLostSales.Controls.Add(Label261)
        Me.TabLostSales.Controls.Add(Label260)
        Me.TabLostSales.Controls.Add(Me.LostSalesFromDateTimePicker)
        Me.TabLostSales.Controls.Add(Me.LostSalesToDateTimePicker)
        Me.TabLostSales.Controls.Add(Me.LostSalesCmdSetFilter)
        Me.TabLostSales.Controls.Add(Me.LostSalesItemNoFilter)
        Me.TabLostSales.Controls.Add(Me.m_TotSalesQtyLost)
        Me.TabLostSales.Controls.Add(Me.m_TotSalesAmtLost)
        Me.TabLostSales.Controls.Add(Me.LostSalesDataGridView)
        Me.TabLostSales.Location = New System.Drawing.Point(4, 22)
        Me.TabLostSales.Name = "TabLostSales"
        Me.TabLostSales.Padding = New System.Windows.Forms.Padding(3)
        Me.TabLostSales.Size = New System.Drawing.Size(968, 414)
        Me.TabLostSales.TabIndex = 3
        Me.TabLostSales.Text = "Lost Sales"
        Me.TabLostSales.UseVisualStyleBackColor = True
        '
        'TabNotes
        '
        Me.TabNotes.Controls.Add(Label272)
        Me.TabNotes.Controls.Add(Label271)
        Me.TabNotes.Controls.Add(Label270)
        Me.TabNotes.Controls.Add(Label269)
        Me.TabNotes.Controls.Add(Label268)
        Me.TabNotes.Controls.Add(Label267)
        Me.TabNotes.Controls.Add(Label266)
        Me.TabNotes.Controls.Add(Label265)
        Me.TabNotes.Controls.Add(Me.C_mdvendorTextBox)
        Me.TabNotes.Controls.Add(Me.C_glvendorTextBox)
        Me.TabNotes.Controls.Add(Me.C_mbvendorTextBox)
        Me.TabNotes.Controls.Add(Me.C_fbvendorTextBox)
        Me.TabNotes.Controls.Add(Me.C_comt1TextBox)
        Me.TabNotes.Controls.Add(Me.C_comt2TextBox)
        Me.TabNotes.Controls.Add(Me.C_comt3TextBox)
        Me.TabNotes.Controls.Add(Me.Comt1ShipToCmd)
        Me.TabNotes.Controls.Add(Me.Comt2ShipToCmd)
        Me.TabNotes.Controls.Add(Me.Comt3ShipToCmd)
        Me.TabNotes.Controls.Add(Me.HotNoteShipToCmd)
        Me.TabNotes.Controls.Add(Me.C_hotnotesTextBox)
        Me.TabNotes.Location = New System.Drawing.Point(4, 22)
        Me.TabNotes.Name = "TabNotes"
        Me.TabNotes.Padding = New System.Windows.Forms.Padding(3)
        Me.TabNotes.Size = New System.Drawing.Size(968, 414)
        Me.TabNotes.TabIndex = 4
        Me.TabNotes.Text = "Notes"
        Me.TabNotes.UseVisualStyleBackColor = True
        '
        'SalesCallTranTableAdapter
        '
        Me.SalesCallTranTableAdapter.ClearBeforeFill = True
        '
        'DetailsTableAdapter
        '
        Me.DetailsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.CalendarTableAdapter = Nothing
        Me.TableAdapterManager1.CardTranTableAdapter = Nothing
        Me.TableAdapterManager1.DetailKitTableAdapter = Me.DetailKitTableAdapter
        Me.TableAdapterManager1.DetailsTableAdapter = Me.DetailsTableAdapter
        Me.TableAdapterManager1.DistributionTableAdapter = Nothing
        Me.TableAdapterManager1.InvoiceTableAdapter = Nothing
        Me.TableAdapterManager1.LostSalesTableAdapter = Me.LostSalesTableAdapter
        Me.TableAdapterManager1.MasterTableAdapter = Nothing
        Me.TableAdapterManager1.PaymentTableAdapter = Nothing
        Me.TableAdapterManager1.PrintBatchTableAdapter = Nothing
        Me.TableAdapterManager1.PrintQueueTableAdapter = Nothing
        Me.TableAdapterManager1.TempDistributionTableAdapter = Nothing
        Me.TableAdapterManager1.TempPaymentTableAdapter = Nothing
        Me.TableAdapterManager1.WDOmasterTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DetailKitTableAdapter
        '
        Me.DetailKitTableAdapter.ClearBeforeFill = True
        '
        'LookUp1TableAdapter
        '
        Me.LookUp1TableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerSys
        '
        Me.TableAdapterManagerSys.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerSys.LookUp1TableAdapter = Me.LookUp1TableAdapter
        Me.TableAdapterManagerSys.UpdateOrder = EvmeRel.SystemDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'LostSalesTableAdapter
        '
        Me.LostSalesTableAdapter.ClearBeforeFill = True
        '
        'ShipToTableAdapter
        '
        Me.ShipToTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BillingTableAdapter = Nothing
        Me.TableAdapterManager.CreditCardTableAdapter = Nothing
        Me.TableAdapterManager.DiscountTableAdapter = Nothing
        Me.TableAdapterManager.HistoryTableAdapter = Nothing
        Me.TableAdapterManager.PrdBalFwdTableAdapter = Nothing
        Me.TableAdapterManager.SalesCallTranTableAdapter = Me.SalesCallTranTableAdapter
        Me.TableAdapterManager.ShipToTableAdapter = Me.ShipToTableAdapter
        Me.TableAdapterManager.SubCustListTableAdapter = Nothing
        Me.TableAdapterManager.SysDiscTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SalesCallFM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 720)
        Me.Controls.Add(Label203)
        Me.Controls.Add(Label202)
        Me.Controls.Add(Label201)
        Me.Controls.Add(Label200)
        Me.Controls.Add(Me.m_TypeIDFilterTerr)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.m_TypeIDFilterName)
        Me.Controls.Add(Me.m_TypeIDFilterCustNo)
        Me.Controls.Add(Me.m_TypeIDFilterPhone)
        Me.Controls.Add(Me.CmdEdit)
        Me.Controls.Add(Me.CmdApply)
        Me.Controls.Add(Me.CmdCancelEdit)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ShipToDataGridView)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "SalesCallFM"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sales Call System"
        CType(Me.SalesCallTranBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesCallTranDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailKitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailsDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUp1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LostSalesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LostSalesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipToBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipToDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
        Me.TabProFile.ResumeLayout(False)
        Me.TabProFile.PerformLayout()
        Me.TabHistory.ResumeLayout(False)
        Me.TabHistory.PerformLayout()
        Me.TabSales.ResumeLayout(False)
        Me.TabSales.PerformLayout()
        Me.TabLostSales.ResumeLayout(False)
        Me.TabLostSales.PerformLayout()
        Me.TabNotes.ResumeLayout(False)
        Me.TabNotes.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
