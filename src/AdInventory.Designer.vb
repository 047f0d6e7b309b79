<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdInventory
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        Me.components = New System.ComponentModel.Container()
        Dim Label15 As System.Windows.Forms.Label
        Dim Label37 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AdInventory))
        Me.C_warehouseTextBox = New System.Windows.Forms.TextBox()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryDataSet = New EvmeRel.InventoryDataSet()
        Me.AdjustDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn213 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn214 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn215 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn216 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn217 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn218 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn219 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn220 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn221 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AdjustBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.C_itemnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_keyidTextBox = New System.Windows.Forms.TextBox()
        Me.BomKitDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn211 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn182 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn181 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn183 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn184 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn185 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn186 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn187 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn188 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn189 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn190 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn191 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn192 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn193 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn194 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn195 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn196 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn197 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn198 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn199 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn200 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn201 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn202 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn203 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn204 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn205 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn206 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn207 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn208 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn209 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn24 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn25 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn210 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn212 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BomKitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn23 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_costshp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn15 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn16 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn17 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn18 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn19 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn87 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn91 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn92 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn93 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn94 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn95 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn98 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn99 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn100 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn101 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn102 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn103 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn104 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn105 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn106 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn107 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn108 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn109 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn110 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn111 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn112 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn113 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn114 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn115 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn116 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn117 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn118 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn119 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn120 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn121 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn122 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn123 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn124 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn125 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn126 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn127 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn128 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn129 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn130 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn131 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn132 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn133 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn134 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn135 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn136 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn137 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn138 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn139 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn140 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_prevq01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_prevq02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_prevq03 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_prevq04 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_prevq05 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_prevq06 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_prevq07 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_prevq08 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_prevq09 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_prevq10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_prevq11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_prevq12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn141 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn142 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn143 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn144 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn145 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn146 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn147 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn148 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn149 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn150 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn151 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn20 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn152 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn21 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn153 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn154 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn22 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn155 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn156 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn157 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn158 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn159 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn160 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn161 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn162 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn163 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn164 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn165 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn166 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn167 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn168 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn169 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn170 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn171 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn172 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn173 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn174 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn175 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn176 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn177 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn178 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn179 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn180 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_pouom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_poaltqty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_spare1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_spare2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c_spare3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.c_spare4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FormHeader = New System.Windows.Forms.Label()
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
        Me.CmdAddNewRec = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdDeleteRec = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdSaveAll = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.InventoryTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.InventoryTableAdapter()
        Me.TableAdapterManager = New EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager()
        Me.AdjustTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.AdjustTableAdapter()
        Me.BomKitTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.BomKitTableAdapter()
        Me.m_TypeIDFilterCustNo = New System.Windows.Forms.TextBox()
        Me.m_TypeIDFilter = New System.Windows.Forms.TextBox()
        Me.m_WarehouseCheckBox = New System.Windows.Forms.CheckBox()
        Me.m_FilterKit = New System.Windows.Forms.CheckBox()
        Me.m_FilterAdjust = New System.Windows.Forms.CheckBox()
        Me.m_CmdUpdate = New System.Windows.Forms.Button()
        Me.m_RadioUOM = New System.Windows.Forms.RadioButton()
        Me.m_TextReplace = New System.Windows.Forms.TextBox()
        Me.m_TextFind = New System.Windows.Forms.TextBox()
        Me.m_AddNewWarehouse = New System.Windows.Forms.LinkLabel()
        Me.m_RadioOnHand = New System.Windows.Forms.RadioButton()
        Me.m_RadioZeroOut = New System.Windows.Forms.RadioButton()
        Me.m_RadioZeroPrice = New System.Windows.Forms.RadioButton()
        Me.m_CmdDelete = New System.Windows.Forms.Button()
        Me.m_RadioUOM2 = New System.Windows.Forms.RadioButton()
        Me.m_RadioCatalog = New System.Windows.Forms.RadioButton()
        Me.m_RadioVendNo = New System.Windows.Forms.RadioButton()
        Me.m_RadioZeroOutChkCost = New System.Windows.Forms.CheckBox()
        Me.m_RadioLoc = New System.Windows.Forms.RadioButton()
        Me.m_RadioUOM3 = New System.Windows.Forms.RadioButton()
        Me.m_RadioCatUOM3 = New System.Windows.Forms.RadioButton()
        Me.m_RadioCatUOM2 = New System.Windows.Forms.RadioButton()
        Me.m_RadioDisContinue = New System.Windows.Forms.RadioButton()
        Me.m_RadioDisContinueCat = New System.Windows.Forms.RadioButton()
        Me.CmdDelGone = New System.Windows.Forms.Button()
        Me.CmdBuildWidth = New System.Windows.Forms.Button()
        Me.m_BldMetalImage = New System.Windows.Forms.LinkLabel()
        Me.m_RadioUndoMetal = New System.Windows.Forms.RadioButton()
        Me.m_RadioVendColor = New System.Windows.Forms.RadioButton()
        Me.m_RadioResetLoc = New System.Windows.Forms.RadioButton()
        Me.m_RadioReplaceLoc = New System.Windows.Forms.RadioButton()
        Me.m_RemoveReturnKey = New System.Windows.Forms.LinkLabel()
        Me.C_descripTextBox = New System.Windows.Forms.TextBox()
        Me.m_TotUpdTextBox = New System.Windows.Forms.TextBox()
        Me.m_RemoveReturnKeyVend = New System.Windows.Forms.LinkLabel()
        Me.C_vendnoTextBox = New System.Windows.Forms.TextBox()
        Me.m_RadioVndToCat = New System.Windows.Forms.RadioButton()
        Me.m_FilterWhat = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.m_CmdUpPeriods = New System.Windows.Forms.Button()
        Me.m_CheckBoxLastYear = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.m_To_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.LoadDataThreadAD1 = New LoadDataThreadAD(Me.components)
        Me.OrdersDataSet = New EvmeRel.OrdersDataSet()
        Me.DetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailsTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter()
        Me.TableAdapterManagerOrd = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        Me.DetailKitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DetailKitTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.DetailKitTableAdapter()
        Label15 = New System.Windows.Forms.Label()
        Label37 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        Label23 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdjustDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdjustBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BomKitDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BomKitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaseBindingNavigator.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailKitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label32
        '
        Label15.AutoSize = True
        Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label15.ForeColor = System.Drawing.Color.Maroon
        Label15.Location = New System.Drawing.Point(7, 635)
        Label15.Name = "Label32"
        Label15.Size = New System.Drawing.Size(64, 13)
        Label15.TabIndex = 56
        Label15.Text = "Filter Key:"
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label37.Location = New System.Drawing.Point(14, 613)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(54, 13)
        Label37.TabIndex = 55
        Label37.Text = "Descrip:"
        '
        'C_keyidLabel
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(600, 14)
        Label17.Name = "C_keyidLabel"
        Label17.Size = New System.Drawing.Size(44, 13)
        Label17.TabIndex = 3
        Label17.Text = "c keyid:"
        '
        'C_itemnoLabel
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(713, 15)
        Label16.Name = "C_itemnoLabel"
        Label16.Size = New System.Drawing.Size(50, 13)
        Label16.TabIndex = 4
        Label16.Text = "c itemno:"
        '
        'C_warehouseLabel
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(873, 14)
        Label18.Name = "C_warehouseLabel"
        Label18.Size = New System.Drawing.Size(71, 13)
        Label18.TabIndex = 7
        Label18.Text = "c warehouse:"
        '
        'Label2
        '
        Label20.AutoSize = True
        Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label20.Location = New System.Drawing.Point(419, 641)
        Label20.Name = "Label2"
        Label20.Size = New System.Drawing.Size(88, 13)
        Label20.TabIndex = 80
        Label20.Text = "Replace With:"
        '
        'Label1
        '
        Label21.AutoSize = True
        Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label21.Location = New System.Drawing.Point(419, 621)
        Label21.Name = "Label1"
        Label21.Size = New System.Drawing.Size(63, 13)
        Label21.TabIndex = 79
        Label21.Text = "Find This:"
        '
        'Label3
        '
        Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label23.Location = New System.Drawing.Point(22, 24)
        Label23.Name = "Label3"
        Label23.Size = New System.Drawing.Size(325, 4)
        Label23.TabIndex = 241
        '
        'Label4
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(893, 615)
        Label2.Name = "Label4"
        Label2.Size = New System.Drawing.Size(47, 13)
        Label2.TabIndex = 245
        Label2.Text = "Vendor"
        '
        'Label5
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(610, 535)
        Label1.Name = "Label5"
        Label1.Size = New System.Drawing.Size(111, 13)
        Label1.TabIndex = 251
        Label1.Text = "Based On VendNo"
        '
        'Label6
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(784, 579)
        Label3.Name = "Label6"
        Label3.Size = New System.Drawing.Size(193, 13)
        Label3.TabIndex = 260
        Label3.Text = "Match VendNo=Find, Catalog=Replace"
        '
        'Label7
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.ForeColor = System.Drawing.Color.Maroon
        Label4.Location = New System.Drawing.Point(201, 636)
        Label4.Name = "Label7"
        Label4.Size = New System.Drawing.Size(181, 13)
        Label4.TabIndex = 272
        Label4.Text = "(This Key Also Controls Update Filter)"
        '
        'Label8
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(4, 5)
        Label5.Name = "Label8"
        Label5.Size = New System.Drawing.Size(96, 13)
        Label5.TabIndex = 252
        Label5.Text = "Rebuild Periods"
        '
        'C_warehouseTextBox
        '
        Me.C_warehouseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_warehouse", True))
        Me.C_warehouseTextBox.Location = New System.Drawing.Point(950, 11)
        Me.C_warehouseTextBox.Name = "C_warehouseTextBox"
        Me.C_warehouseTextBox.ReadOnly = True
        Me.C_warehouseTextBox.Size = New System.Drawing.Size(30, 20)
        Me.C_warehouseTextBox.TabIndex = 8
        Me.C_warehouseTextBox.TabStop = False
        '
        'InventoryBindingSource
        '
        Me.InventoryBindingSource.DataMember = "Inventory"
        Me.InventoryBindingSource.DataSource = Me.InventoryDataSet
        '
        'InventoryDataSet
        '
        Me.InventoryDataSet.DataSetName = "InventoryDataSet"
        Me.InventoryDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AdjustDataGridView
        '
        Me.AdjustDataGridView.AutoGenerateColumns = False
        Me.AdjustDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.AdjustDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AdjustDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn213, DataGridViewTextBoxColumn214, DataGridViewTextBoxColumn215, DataGridViewTextBoxColumn216, DataGridViewTextBoxColumn217, DataGridViewTextBoxColumn218, DataGridViewTextBoxColumn219, DataGridViewTextBoxColumn220, DataGridViewTextBoxColumn221})
        Me.AdjustDataGridView.DataSource = Me.AdjustBindingSource
        Me.AdjustDataGridView.Location = New System.Drawing.Point(5, 240)
        Me.AdjustDataGridView.MultiSelect = False
        Me.AdjustDataGridView.Name = "AdjustDataGridView"
        Me.AdjustDataGridView.RowHeadersWidth = 25
        Me.AdjustDataGridView.Size = New System.Drawing.Size(844, 148)
        Me.AdjustDataGridView.TabIndex = 6
        '
        'DataGridViewTextBoxColumn213
        '
        DataGridViewTextBoxColumn213.DataPropertyName = "c_keyid"
        DataGridViewTextBoxColumn213.Frozen = True
        DataGridViewTextBoxColumn213.HeaderText = "c_keyid"
        DataGridViewTextBoxColumn213.Name = "DataGridViewTextBoxColumn213"
        '
        'DataGridViewTextBoxColumn214
        '
        DataGridViewTextBoxColumn214.DataPropertyName = "c_itemno"
        DataGridViewTextBoxColumn214.Frozen = True
        DataGridViewTextBoxColumn214.HeaderText = "c_itemno"
        DataGridViewTextBoxColumn214.Name = "DataGridViewTextBoxColumn214"
        '
        'DataGridViewTextBoxColumn215
        '
        DataGridViewTextBoxColumn215.DataPropertyName = "c_warehouse"
        DataGridViewTextBoxColumn215.Frozen = True
        DataGridViewTextBoxColumn215.HeaderText = "c_warehouse"
        DataGridViewTextBoxColumn215.Name = "DataGridViewTextBoxColumn215"
        '
        'DataGridViewTextBoxColumn216
        '
        DataGridViewTextBoxColumn216.DataPropertyName = "c_postdte"
        DataGridViewTextBoxColumn216.HeaderText = "c_postdte"
        DataGridViewTextBoxColumn216.Name = "DataGridViewTextBoxColumn216"
        '
        'DataGridViewTextBoxColumn217
        '
        DataGridViewTextBoxColumn217.DataPropertyName = "c_oldonhand"
        DataGridViewTextBoxColumn217.HeaderText = "c_oldonhand"
        DataGridViewTextBoxColumn217.Name = "DataGridViewTextBoxColumn217"
        '
        'DataGridViewTextBoxColumn218
        '
        DataGridViewTextBoxColumn218.DataPropertyName = "c_newonhand"
        DataGridViewTextBoxColumn218.HeaderText = "c_newonhand"
        DataGridViewTextBoxColumn218.Name = "DataGridViewTextBoxColumn218"
        '
        'DataGridViewTextBoxColumn219
        '
        DataGridViewTextBoxColumn219.DataPropertyName = "c_varonhand"
        DataGridViewTextBoxColumn219.HeaderText = "c_varonhand"
        DataGridViewTextBoxColumn219.Name = "DataGridViewTextBoxColumn219"
        '
        'DataGridViewTextBoxColumn220
        '
        DataGridViewTextBoxColumn220.DataPropertyName = "c_note"
        DataGridViewTextBoxColumn220.HeaderText = "c_note"
        DataGridViewTextBoxColumn220.Name = "DataGridViewTextBoxColumn220"
        '
        'DataGridViewTextBoxColumn221
        '
        DataGridViewTextBoxColumn221.DataPropertyName = "c_userid"
        DataGridViewTextBoxColumn221.HeaderText = "c_userid"
        DataGridViewTextBoxColumn221.Name = "DataGridViewTextBoxColumn221"
        '
        'AdjustBindingSource
        '
        Me.AdjustBindingSource.DataMember = "Adjust"
        Me.AdjustBindingSource.DataSource = Me.InventoryDataSet
        '
        'C_itemnoTextBox
        '
        Me.C_itemnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_itemno", True))
        Me.C_itemnoTextBox.Location = New System.Drawing.Point(765, 12)
        Me.C_itemnoTextBox.Name = "C_itemnoTextBox"
        Me.C_itemnoTextBox.ReadOnly = True
        Me.C_itemnoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.C_itemnoTextBox.TabIndex = 5
        Me.C_itemnoTextBox.TabStop = False
        '
        'C_keyidTextBox
        '
        Me.C_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_keyid", True))
        Me.C_keyidTextBox.Location = New System.Drawing.Point(646, 11)
        Me.C_keyidTextBox.Name = "C_keyidTextBox"
        Me.C_keyidTextBox.ReadOnly = True
        Me.C_keyidTextBox.Size = New System.Drawing.Size(63, 20)
        Me.C_keyidTextBox.TabIndex = 4
        Me.C_keyidTextBox.TabStop = False
        '
        'BomKitDataGridView
        '
        Me.BomKitDataGridView.AutoGenerateColumns = False
        Me.BomKitDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.BomKitDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BomKitDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn211, DataGridViewTextBoxColumn182, DataGridViewTextBoxColumn181, DataGridViewTextBoxColumn183, DataGridViewTextBoxColumn184, DataGridViewTextBoxColumn185, DataGridViewTextBoxColumn186, DataGridViewTextBoxColumn187, DataGridViewTextBoxColumn188, DataGridViewTextBoxColumn189, DataGridViewTextBoxColumn190, DataGridViewTextBoxColumn191, DataGridViewTextBoxColumn192, DataGridViewTextBoxColumn193, DataGridViewTextBoxColumn194, DataGridViewTextBoxColumn195, DataGridViewTextBoxColumn196, DataGridViewTextBoxColumn197, DataGridViewTextBoxColumn198, DataGridViewTextBoxColumn199, DataGridViewTextBoxColumn200, DataGridViewTextBoxColumn201, DataGridViewTextBoxColumn202, DataGridViewTextBoxColumn203, DataGridViewTextBoxColumn204, DataGridViewTextBoxColumn205, DataGridViewTextBoxColumn206, DataGridViewTextBoxColumn207, DataGridViewTextBoxColumn208, DataGridViewTextBoxColumn209, DataGridViewCheckBoxColumn24, DataGridViewCheckBoxColumn25, DataGridViewTextBoxColumn210, DataGridViewTextBoxColumn212})
        Me.BomKitDataGridView.DataSource = Me.BomKitBindingSource
        Me.BomKitDataGridView.Location = New System.Drawing.Point(5, 389)
        Me.BomKitDataGridView.Name = "BomKitDataGridView"
        Me.BomKitDataGridView.RowHeadersWidth = 25
        Me.BomKitDataGridView.Size = New System.Drawing.Size(844, 138)
        Me.BomKitDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn211
        '
        DataGridViewTextBoxColumn211.DataPropertyName = "c_itemkey"
        DataGridViewTextBoxColumn211.Frozen = True
        DataGridViewTextBoxColumn211.HeaderText = "c_itemkey"
        DataGridViewTextBoxColumn211.Name = "DataGridViewTextBoxColumn211"
        '
        'DataGridViewTextBoxColumn182
        '
        DataGridViewTextBoxColumn182.DataPropertyName = "c_itemno"
        DataGridViewTextBoxColumn182.Frozen = True
        DataGridViewTextBoxColumn182.HeaderText = "c_itemno"
        DataGridViewTextBoxColumn182.Name = "DataGridViewTextBoxColumn182"
        '
        'DataGridViewTextBoxColumn181
        '
        DataGridViewTextBoxColumn181.DataPropertyName = "c_keyid"
        DataGridViewTextBoxColumn181.Frozen = True
        DataGridViewTextBoxColumn181.HeaderText = "c_keyid"
        DataGridViewTextBoxColumn181.MaxInputLength = 20
        DataGridViewTextBoxColumn181.Name = "DataGridViewTextBoxColumn181"
        '
        'DataGridViewTextBoxColumn183
        '
        DataGridViewTextBoxColumn183.DataPropertyName = "c_descrip"
        DataGridViewTextBoxColumn183.HeaderText = "c_descrip"
        DataGridViewTextBoxColumn183.Name = "DataGridViewTextBoxColumn183"
        '
        'DataGridViewTextBoxColumn184
        '
        DataGridViewTextBoxColumn184.DataPropertyName = "c_qtyord"
        DataGridViewTextBoxColumn184.HeaderText = "c_qtyord"
        DataGridViewTextBoxColumn184.Name = "DataGridViewTextBoxColumn184"
        '
        'DataGridViewTextBoxColumn185
        '
        DataGridViewTextBoxColumn185.DataPropertyName = "c_chopsize"
        DataGridViewTextBoxColumn185.HeaderText = "c_chopsize"
        DataGridViewTextBoxColumn185.Name = "DataGridViewTextBoxColumn185"
        '
        'DataGridViewTextBoxColumn186
        '
        DataGridViewTextBoxColumn186.DataPropertyName = "c_footage"
        DataGridViewTextBoxColumn186.HeaderText = "c_footage"
        DataGridViewTextBoxColumn186.Name = "DataGridViewTextBoxColumn186"
        '
        'DataGridViewTextBoxColumn187
        '
        DataGridViewTextBoxColumn187.DataPropertyName = "c_footage2"
        DataGridViewTextBoxColumn187.HeaderText = "c_footage2"
        DataGridViewTextBoxColumn187.Name = "DataGridViewTextBoxColumn187"
        '
        'DataGridViewTextBoxColumn188
        '
        DataGridViewTextBoxColumn188.DataPropertyName = "c_discamt"
        DataGridViewTextBoxColumn188.HeaderText = "c_discamt"
        DataGridViewTextBoxColumn188.Name = "DataGridViewTextBoxColumn188"
        '
        'DataGridViewTextBoxColumn189
        '
        DataGridViewTextBoxColumn189.DataPropertyName = "c_disc"
        DataGridViewTextBoxColumn189.HeaderText = "c_disc"
        DataGridViewTextBoxColumn189.Name = "DataGridViewTextBoxColumn189"
        '
        'DataGridViewTextBoxColumn190
        '
        DataGridViewTextBoxColumn190.DataPropertyName = "c_uom"
        DataGridViewTextBoxColumn190.HeaderText = "c_uom"
        DataGridViewTextBoxColumn190.Name = "DataGridViewTextBoxColumn190"
        '
        'DataGridViewTextBoxColumn191
        '
        DataGridViewTextBoxColumn191.DataPropertyName = "c_class"
        DataGridViewTextBoxColumn191.HeaderText = "c_class"
        DataGridViewTextBoxColumn191.Name = "DataGridViewTextBoxColumn191"
        '
        'DataGridViewTextBoxColumn192
        '
        DataGridViewTextBoxColumn192.DataPropertyName = "c_type"
        DataGridViewTextBoxColumn192.HeaderText = "c_type"
        DataGridViewTextBoxColumn192.Name = "DataGridViewTextBoxColumn192"
        '
        'DataGridViewTextBoxColumn193
        '
        DataGridViewTextBoxColumn193.DataPropertyName = "c_typesale"
        DataGridViewTextBoxColumn193.HeaderText = "c_typesale"
        DataGridViewTextBoxColumn193.Name = "DataGridViewTextBoxColumn193"
        '
        'DataGridViewTextBoxColumn194
        '
        DataGridViewTextBoxColumn194.DataPropertyName = "c_left1"
        DataGridViewTextBoxColumn194.HeaderText = "c_left1"
        DataGridViewTextBoxColumn194.Name = "DataGridViewTextBoxColumn194"
        '
        'DataGridViewTextBoxColumn195
        '
        DataGridViewTextBoxColumn195.DataPropertyName = "c_left2"
        DataGridViewTextBoxColumn195.HeaderText = "c_left2"
        DataGridViewTextBoxColumn195.Name = "DataGridViewTextBoxColumn195"
        '
        'DataGridViewTextBoxColumn196
        '
        DataGridViewTextBoxColumn196.DataPropertyName = "c_left3"
        DataGridViewTextBoxColumn196.HeaderText = "c_left3"
        DataGridViewTextBoxColumn196.Name = "DataGridViewTextBoxColumn196"
        '
        'DataGridViewTextBoxColumn197
        '
        DataGridViewTextBoxColumn197.DataPropertyName = "c_right1"
        DataGridViewTextBoxColumn197.HeaderText = "c_right1"
        DataGridViewTextBoxColumn197.Name = "DataGridViewTextBoxColumn197"
        '
        'DataGridViewTextBoxColumn198
        '
        DataGridViewTextBoxColumn198.DataPropertyName = "c_right2"
        DataGridViewTextBoxColumn198.HeaderText = "c_right2"
        DataGridViewTextBoxColumn198.Name = "DataGridViewTextBoxColumn198"
        '
        'DataGridViewTextBoxColumn199
        '
        DataGridViewTextBoxColumn199.DataPropertyName = "c_right3"
        DataGridViewTextBoxColumn199.HeaderText = "c_right3"
        DataGridViewTextBoxColumn199.Name = "DataGridViewTextBoxColumn199"
        '
        'DataGridViewTextBoxColumn200
        '
        DataGridViewTextBoxColumn200.DataPropertyName = "c_runitprice"
        DataGridViewTextBoxColumn200.HeaderText = "c_runitprice"
        DataGridViewTextBoxColumn200.Name = "DataGridViewTextBoxColumn200"
        '
        'DataGridViewTextBoxColumn201
        '
        DataGridViewTextBoxColumn201.DataPropertyName = "c_funitprice"
        DataGridViewTextBoxColumn201.HeaderText = "c_funitprice"
        DataGridViewTextBoxColumn201.Name = "DataGridViewTextBoxColumn201"
        '
        'DataGridViewTextBoxColumn202
        '
        DataGridViewTextBoxColumn202.DataPropertyName = "c_totprice"
        DataGridViewTextBoxColumn202.HeaderText = "c_totprice"
        DataGridViewTextBoxColumn202.Name = "DataGridViewTextBoxColumn202"
        '
        'DataGridViewTextBoxColumn203
        '
        DataGridViewTextBoxColumn203.DataPropertyName = "c_subtotal"
        DataGridViewTextBoxColumn203.HeaderText = "c_subtotal"
        DataGridViewTextBoxColumn203.Name = "DataGridViewTextBoxColumn203"
        '
        'DataGridViewTextBoxColumn204
        '
        DataGridViewTextBoxColumn204.DataPropertyName = "c_comt1"
        DataGridViewTextBoxColumn204.HeaderText = "c_comt1"
        DataGridViewTextBoxColumn204.Name = "DataGridViewTextBoxColumn204"
        '
        'DataGridViewTextBoxColumn205
        '
        DataGridViewTextBoxColumn205.DataPropertyName = "c_comt2"
        DataGridViewTextBoxColumn205.HeaderText = "c_comt2"
        DataGridViewTextBoxColumn205.Name = "DataGridViewTextBoxColumn205"
        '
        'DataGridViewTextBoxColumn206
        '
        DataGridViewTextBoxColumn206.DataPropertyName = "c_comt3"
        DataGridViewTextBoxColumn206.HeaderText = "c_comt3"
        DataGridViewTextBoxColumn206.Name = "DataGridViewTextBoxColumn206"
        '
        'DataGridViewTextBoxColumn207
        '
        DataGridViewTextBoxColumn207.DataPropertyName = "c_cost"
        DataGridViewTextBoxColumn207.HeaderText = "c_cost"
        DataGridViewTextBoxColumn207.Name = "DataGridViewTextBoxColumn207"
        '
        'DataGridViewTextBoxColumn208
        '
        DataGridViewTextBoxColumn208.DataPropertyName = "c_altqty"
        DataGridViewTextBoxColumn208.HeaderText = "c_altqty"
        DataGridViewTextBoxColumn208.Name = "DataGridViewTextBoxColumn208"
        '
        'DataGridViewTextBoxColumn209
        '
        DataGridViewTextBoxColumn209.DataPropertyName = "c_altid"
        DataGridViewTextBoxColumn209.HeaderText = "c_altid"
        DataGridViewTextBoxColumn209.Name = "DataGridViewTextBoxColumn209"
        '
        'DataGridViewCheckBoxColumn24
        '
        DataGridViewCheckBoxColumn24.DataPropertyName = "c_outsidecut"
        DataGridViewCheckBoxColumn24.HeaderText = "c_outsidecut"
        DataGridViewCheckBoxColumn24.Name = "DataGridViewCheckBoxColumn24"
        '
        'DataGridViewCheckBoxColumn25
        '
        DataGridViewCheckBoxColumn25.DataPropertyName = "c_sortlock"
        DataGridViewCheckBoxColumn25.HeaderText = "c_sortlock"
        DataGridViewCheckBoxColumn25.Name = "DataGridViewCheckBoxColumn25"
        '
        'DataGridViewTextBoxColumn210
        '
        DataGridViewTextBoxColumn210.DataPropertyName = "c_sortkey"
        DataGridViewTextBoxColumn210.HeaderText = "c_sortkey"
        DataGridViewTextBoxColumn210.Name = "DataGridViewTextBoxColumn210"
        '
        'DataGridViewTextBoxColumn212
        '
        DataGridViewTextBoxColumn212.DataPropertyName = "c_invtkeyid"
        DataGridViewTextBoxColumn212.HeaderText = "c_invtkeyid"
        DataGridViewTextBoxColumn212.Name = "DataGridViewTextBoxColumn212"
        '
        'BomKitBindingSource
        '
        Me.BomKitBindingSource.DataMember = "BomKit"
        Me.BomKitBindingSource.DataSource = Me.InventoryDataSet
        '
        'InventoryDataGridView
        '
        Me.InventoryDataGridView.AllowUserToAddRows = False
        Me.InventoryDataGridView.AllowUserToDeleteRows = False
        Me.InventoryDataGridView.AutoGenerateColumns = False
        Me.InventoryDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.InventoryDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.InventoryDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {DataGridViewTextBoxColumn15, DataGridViewTextBoxColumn19, DataGridViewTextBoxColumn23, DataGridViewTextBoxColumn24, DataGridViewTextBoxColumn41, DataGridViewTextBoxColumn42, DataGridViewTextBoxColumn29, DataGridViewTextBoxColumn35, DataGridViewTextBoxColumn37, DataGridViewCheckBoxColumn23, DataGridViewTextBoxColumn27, DataGridViewTextBoxColumn28, DataGridViewTextBoxColumn30, DataGridViewCheckBoxColumn1, DataGridViewTextBoxColumn31, DataGridViewTextBoxColumn32, DataGridViewTextBoxColumn33, DataGridViewTextBoxColumn34, DataGridViewTextBoxColumn36, DataGridViewTextBoxColumn38, DataGridViewTextBoxColumn39, DataGridViewTextBoxColumn40, c_costshp, DataGridViewTextBoxColumn43, DataGridViewTextBoxColumn44, DataGridViewTextBoxColumn45, DataGridViewTextBoxColumn46, DataGridViewTextBoxColumn47, DataGridViewCheckBoxColumn15, DataGridViewTextBoxColumn48, DataGridViewTextBoxColumn49, DataGridViewTextBoxColumn50, DataGridViewTextBoxColumn51, DataGridViewTextBoxColumn52, DataGridViewTextBoxColumn53, DataGridViewTextBoxColumn54, DataGridViewTextBoxColumn55, DataGridViewCheckBoxColumn16, DataGridViewTextBoxColumn56, DataGridViewTextBoxColumn57, DataGridViewTextBoxColumn58, DataGridViewCheckBoxColumn17, DataGridViewTextBoxColumn59, DataGridViewTextBoxColumn60, DataGridViewTextBoxColumn61, DataGridViewCheckBoxColumn18, DataGridViewTextBoxColumn62, DataGridViewTextBoxColumn63, DataGridViewCheckBoxColumn19, DataGridViewTextBoxColumn79, DataGridViewTextBoxColumn80, DataGridViewTextBoxColumn81, DataGridViewTextBoxColumn82, DataGridViewTextBoxColumn83, DataGridViewTextBoxColumn84, DataGridViewTextBoxColumn85, DataGridViewTextBoxColumn86, DataGridViewTextBoxColumn87, DataGridViewTextBoxColumn88, DataGridViewTextBoxColumn89, DataGridViewTextBoxColumn90, DataGridViewTextBoxColumn91, DataGridViewTextBoxColumn92, DataGridViewTextBoxColumn93, DataGridViewTextBoxColumn94, DataGridViewTextBoxColumn95, DataGridViewTextBoxColumn96, DataGridViewTextBoxColumn97, DataGridViewTextBoxColumn98, DataGridViewTextBoxColumn99, DataGridViewTextBoxColumn100, DataGridViewTextBoxColumn101, DataGridViewTextBoxColumn102, DataGridViewTextBoxColumn103, DataGridViewTextBoxColumn104, DataGridViewTextBoxColumn105, DataGridViewTextBoxColumn106, DataGridViewTextBoxColumn107, DataGridViewTextBoxColumn108, DataGridViewTextBoxColumn109, DataGridViewTextBoxColumn110, DataGridViewTextBoxColumn111, DataGridViewTextBoxColumn112, DataGridViewTextBoxColumn113, DataGridViewTextBoxColumn114, DataGridViewTextBoxColumn115, DataGridViewTextBoxColumn116, DataGridViewTextBoxColumn117, DataGridViewTextBoxColumn118, DataGridViewTextBoxColumn119, DataGridViewTextBoxColumn120, DataGridViewTextBoxColumn121, DataGridViewTextBoxColumn122, DataGridViewTextBoxColumn123, DataGridViewTextBoxColumn124, DataGridViewTextBoxColumn125, DataGridViewTextBoxColumn126, DataGridViewTextBoxColumn127, DataGridViewTextBoxColumn128, DataGridViewTextBoxColumn129, DataGridViewTextBoxColumn130, DataGridViewTextBoxColumn131, DataGridViewTextBoxColumn132, DataGridViewTextBoxColumn133, DataGridViewTextBoxColumn134, DataGridViewTextBoxColumn135, DataGridViewTextBoxColumn136, DataGridViewTextBoxColumn137, DataGridViewTextBoxColumn138, DataGridViewTextBoxColumn139, DataGridViewTextBoxColumn140, c_prevq01, c_prevq02, c_prevq03, c_prevq04, c_prevq05, c_prevq06, c_prevq07, c_prevq08, c_prevq09, c_prevq10, c_prevq11, c_prevq12, DataGridViewTextBoxColumn141, DataGridViewTextBoxColumn142, DataGridViewTextBoxColumn143, DataGridViewTextBoxColumn144, DataGridViewTextBoxColumn145, DataGridViewTextBoxColumn146, DataGridViewTextBoxColumn147, DataGridViewTextBoxColumn148, DataGridViewTextBoxColumn149, DataGridViewTextBoxColumn150, DataGridViewTextBoxColumn151, DataGridViewCheckBoxColumn20, DataGridViewTextBoxColumn152, DataGridViewCheckBoxColumn21, DataGridViewTextBoxColumn153, DataGridViewTextBoxColumn154, DataGridViewCheckBoxColumn22, DataGridViewTextBoxColumn155, DataGridViewTextBoxColumn156, DataGridViewTextBoxColumn157, DataGridViewTextBoxColumn158, DataGridViewTextBoxColumn159, DataGridViewTextBoxColumn160, DataGridViewTextBoxColumn161, DataGridViewTextBoxColumn162, DataGridViewTextBoxColumn163, DataGridViewTextBoxColumn164, DataGridViewTextBoxColumn165, DataGridViewTextBoxColumn166, DataGridViewTextBoxColumn167, DataGridViewTextBoxColumn168, DataGridViewTextBoxColumn169, DataGridViewTextBoxColumn170, DataGridViewTextBoxColumn171, DataGridViewTextBoxColumn172, DataGridViewTextBoxColumn173, DataGridViewTextBoxColumn174, DataGridViewTextBoxColumn175, DataGridViewTextBoxColumn176, DataGridViewTextBoxColumn177, DataGridViewTextBoxColumn178, DataGridViewTextBoxColumn179, DataGridViewTextBoxColumn180, c_pouom, c_poaltqty, c_spare1, c_spare2, c_spare3, c_spare4})
        Me.InventoryDataGridView.DataSource = Me.InventoryBindingSource
        Me.InventoryDataGridView.Location = New System.Drawing.Point(4, 35)
        Me.InventoryDataGridView.Name = "InventoryDataGridView"
        Me.InventoryDataGridView.RowHeadersWidth = 25
        Me.InventoryDataGridView.Size = New System.Drawing.Size(1068, 202)
        Me.InventoryDataGridView.TabIndex = 3
        '
        'DataGridViewTextBoxColumn15
        '
        DataGridViewTextBoxColumn15.DataPropertyName = "c_keyid"
        DataGridViewTextBoxColumn15.Frozen = True
        DataGridViewTextBoxColumn15.HeaderText = "c_keyid"
        DataGridViewTextBoxColumn15.MaxInputLength = 30
        DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn19
        '
        DataGridViewTextBoxColumn19.DataPropertyName = "c_warehouse"
        DataGridViewTextBoxColumn19.Frozen = True
        DataGridViewTextBoxColumn19.HeaderText = "WH"
        DataGridViewTextBoxColumn19.MaxInputLength = 3
        DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        DataGridViewTextBoxColumn19.Width = 35
        '
        'DataGridViewTextBoxColumn23
        '
        DataGridViewTextBoxColumn23.DataPropertyName = "c_itemno"
        DataGridViewTextBoxColumn23.Frozen = True
        DataGridViewTextBoxColumn23.HeaderText = "c_itemno"
        DataGridViewTextBoxColumn23.MaxInputLength = 15
        DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        DataGridViewTextBoxColumn24.DataPropertyName = "c_descrip"
        DataGridViewTextBoxColumn24.Frozen = True
        DataGridViewTextBoxColumn24.HeaderText = "c_descrip"
        DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn41
        '
        DataGridViewTextBoxColumn41.DataPropertyName = "c_vendno"
        DataGridViewTextBoxColumn41.HeaderText = "c_vendno"
        DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        DataGridViewTextBoxColumn42.DataPropertyName = "c_catalog"
        DataGridViewTextBoxColumn42.HeaderText = "c_catalog"
        DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn29
        '
        DataGridViewTextBoxColumn29.DataPropertyName = "c_class"
        DataGridViewTextBoxColumn29.HeaderText = "c_class"
        DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn35
        '
        DataGridViewTextBoxColumn35.DataPropertyName = "c_uom"
        DataGridViewTextBoxColumn35.HeaderText = "c_uom"
        DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn37
        '
        DataGridViewTextBoxColumn37.DataPropertyName = "c_iwidth"
        DataGridViewTextBoxColumn37.HeaderText = "c_iwidth"
        DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'DataGridViewCheckBoxColumn23
        '
        DataGridViewCheckBoxColumn23.DataPropertyName = "c_discontinued"
        DataGridViewCheckBoxColumn23.HeaderText = "Gone"
        DataGridViewCheckBoxColumn23.Name = "DataGridViewCheckBoxColumn23"
        DataGridViewCheckBoxColumn23.Width = 50
        '
        'DataGridViewTextBoxColumn27
        '
        DataGridViewTextBoxColumn27.DataPropertyName = "c_vpartno"
        DataGridViewTextBoxColumn27.HeaderText = "c_vpartno"
        DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        DataGridViewTextBoxColumn28.DataPropertyName = "c_auxitemno"
        DataGridViewTextBoxColumn28.HeaderText = "c_auxitemno"
        DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn30
        '
        DataGridViewTextBoxColumn30.DataPropertyName = "c_location"
        DataGridViewTextBoxColumn30.HeaderText = "c_location"
        DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewCheckBoxColumn1
        '
        DataGridViewCheckBoxColumn1.DataPropertyName = "c_nonstock"
        DataGridViewCheckBoxColumn1.HeaderText = "c_nonstock"
        DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'DataGridViewTextBoxColumn31
        '
        DataGridViewTextBoxColumn31.DataPropertyName = "c_reorder"
        DataGridViewTextBoxColumn31.HeaderText = "c_reorder"
        DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        DataGridViewTextBoxColumn32.DataPropertyName = "c_onorder"
        DataGridViewTextBoxColumn32.HeaderText = "c_onorder"
        DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        DataGridViewTextBoxColumn33.DataPropertyName = "c_onhand"
        DataGridViewTextBoxColumn33.HeaderText = "c_onhand"
        DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        DataGridViewTextBoxColumn34.DataPropertyName = "c_aloc"
        DataGridViewTextBoxColumn34.HeaderText = "c_aloc"
        DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn36
        '
        DataGridViewTextBoxColumn36.DataPropertyName = "c_eoq"
        DataGridViewTextBoxColumn36.HeaderText = "c_eoq"
        DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewTextBoxColumn38
        '
        DataGridViewTextBoxColumn38.DataPropertyName = "c_type"
        DataGridViewTextBoxColumn38.HeaderText = "c_type"
        DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        DataGridViewTextBoxColumn39.DataPropertyName = "c_type2"
        DataGridViewTextBoxColumn39.HeaderText = "c_type2"
        DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewTextBoxColumn40
        '
        DataGridViewTextBoxColumn40.DataPropertyName = "c_cost"
        DataGridViewTextBoxColumn40.HeaderText = "c_cost"
        DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'c_costshp
        '
        c_costshp.DataPropertyName = "c_costshp"
        c_costshp.HeaderText = "c_costshp"
        c_costshp.Name = "c_costshp"
        '
        'DataGridViewTextBoxColumn43
        '
        DataGridViewTextBoxColumn43.DataPropertyName = "c_dteadded"
        DataGridViewTextBoxColumn43.HeaderText = "c_dteadded"
        DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'DataGridViewTextBoxColumn44
        '
        DataGridViewTextBoxColumn44.DataPropertyName = "c_dteupdated"
        DataGridViewTextBoxColumn44.HeaderText = "c_dteupdated"
        DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        DataGridViewTextBoxColumn45.DataPropertyName = "c_dtepoeta"
        DataGridViewTextBoxColumn45.HeaderText = "c_dtepoeta"
        DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewTextBoxColumn46
        '
        DataGridViewTextBoxColumn46.DataPropertyName = "c_dtelstpo"
        DataGridViewTextBoxColumn46.HeaderText = "c_dtelstpo"
        DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        '
        'DataGridViewTextBoxColumn47
        '
        DataGridViewTextBoxColumn47.DataPropertyName = "c_dteprcchg"
        DataGridViewTextBoxColumn47.HeaderText = "c_dteprcchg"
        DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'DataGridViewCheckBoxColumn15
        '
        DataGridViewCheckBoxColumn15.DataPropertyName = "c_active"
        DataGridViewCheckBoxColumn15.HeaderText = "c_active"
        DataGridViewCheckBoxColumn15.Name = "DataGridViewCheckBoxColumn15"
        '
        'DataGridViewTextBoxColumn48
        '
        DataGridViewTextBoxColumn48.DataPropertyName = "c_price1"
        DataGridViewTextBoxColumn48.HeaderText = "c_price1"
        DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'DataGridViewTextBoxColumn49
        '
        DataGridViewTextBoxColumn49.DataPropertyName = "c_price2"
        DataGridViewTextBoxColumn49.HeaderText = "c_price2"
        DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        '
        'DataGridViewTextBoxColumn50
        '
        DataGridViewTextBoxColumn50.DataPropertyName = "c_price3"
        DataGridViewTextBoxColumn50.HeaderText = "c_price3"
        DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'DataGridViewTextBoxColumn51
        '
        DataGridViewTextBoxColumn51.DataPropertyName = "c_price4"
        DataGridViewTextBoxColumn51.HeaderText = "c_price4"
        DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        DataGridViewTextBoxColumn52.DataPropertyName = "c_price5"
        DataGridViewTextBoxColumn52.HeaderText = "c_price5"
        DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'DataGridViewTextBoxColumn53
        '
        DataGridViewTextBoxColumn53.DataPropertyName = "c_altprice1"
        DataGridViewTextBoxColumn53.HeaderText = "c_altprice1"
        DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'DataGridViewTextBoxColumn54
        '
        DataGridViewTextBoxColumn54.DataPropertyName = "c_altqty1"
        DataGridViewTextBoxColumn54.HeaderText = "c_altqty1"
        DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        '
        'DataGridViewTextBoxColumn55
        '
        DataGridViewTextBoxColumn55.DataPropertyName = "c_altuom1"
        DataGridViewTextBoxColumn55.HeaderText = "c_altuom1"
        DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        '
        'DataGridViewCheckBoxColumn16
        '
        DataGridViewCheckBoxColumn16.DataPropertyName = "c_altdisc1"
        DataGridViewCheckBoxColumn16.HeaderText = "c_altdisc1"
        DataGridViewCheckBoxColumn16.Name = "DataGridViewCheckBoxColumn16"
        '
        'DataGridViewTextBoxColumn56
        '
        DataGridViewTextBoxColumn56.DataPropertyName = "c_altprice2"
        DataGridViewTextBoxColumn56.HeaderText = "c_altprice2"
        DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        '
        'DataGridViewTextBoxColumn57
        '
        DataGridViewTextBoxColumn57.DataPropertyName = "c_altqty2"
        DataGridViewTextBoxColumn57.HeaderText = "c_altqty2"
        DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        '
        'DataGridViewTextBoxColumn58
        '
        DataGridViewTextBoxColumn58.DataPropertyName = "c_altuom2"
        DataGridViewTextBoxColumn58.HeaderText = "c_altuom2"
        DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        '
        'DataGridViewCheckBoxColumn17
        '
        DataGridViewCheckBoxColumn17.DataPropertyName = "c_altdisc2"
        DataGridViewCheckBoxColumn17.HeaderText = "c_altdisc2"
        DataGridViewCheckBoxColumn17.Name = "DataGridViewCheckBoxColumn17"
        '
        'DataGridViewTextBoxColumn59
        '
        DataGridViewTextBoxColumn59.DataPropertyName = "c_altprice3"
        DataGridViewTextBoxColumn59.HeaderText = "c_altprice3"
        DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        '
        'DataGridViewTextBoxColumn60
        '
        DataGridViewTextBoxColumn60.DataPropertyName = "c_altqty3"
        DataGridViewTextBoxColumn60.HeaderText = "c_altqty3"
        DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        '
        'DataGridViewTextBoxColumn61
        '
        DataGridViewTextBoxColumn61.DataPropertyName = "c_altuom3"
        DataGridViewTextBoxColumn61.HeaderText = "c_altuom3"
        DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        '
        'DataGridViewCheckBoxColumn18
        '
        DataGridViewCheckBoxColumn18.DataPropertyName = "c_altdisc3"
        DataGridViewCheckBoxColumn18.HeaderText = "c_altdisc3"
        DataGridViewCheckBoxColumn18.Name = "DataGridViewCheckBoxColumn18"
        '
        'DataGridViewTextBoxColumn62
        '
        DataGridViewTextBoxColumn62.DataPropertyName = "c_altprice4"
        DataGridViewTextBoxColumn62.HeaderText = "c_altprice4"
        DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        '
        'DataGridViewTextBoxColumn63
        '
        DataGridViewTextBoxColumn63.DataPropertyName = "c_altqty4"
        DataGridViewTextBoxColumn63.HeaderText = "c_altqty4"
        DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        '
        'DataGridViewCheckBoxColumn19
        '
        DataGridViewCheckBoxColumn19.DataPropertyName = "c_altdisc4"
        DataGridViewCheckBoxColumn19.HeaderText = "c_altdisc4"
        DataGridViewCheckBoxColumn19.Name = "DataGridViewCheckBoxColumn19"
        '
        'DataGridViewTextBoxColumn79
        '
        DataGridViewTextBoxColumn79.DataPropertyName = "c_curt01"
        DataGridViewTextBoxColumn79.HeaderText = "c_curt01"
        DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        '
        'DataGridViewTextBoxColumn80
        '
        DataGridViewTextBoxColumn80.DataPropertyName = "c_curt02"
        DataGridViewTextBoxColumn80.HeaderText = "c_curt02"
        DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        '
        'DataGridViewTextBoxColumn81
        '
        DataGridViewTextBoxColumn81.DataPropertyName = "c_curt03"
        DataGridViewTextBoxColumn81.HeaderText = "c_curt03"
        DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        '
        'DataGridViewTextBoxColumn82
        '
        DataGridViewTextBoxColumn82.DataPropertyName = "c_curt04"
        DataGridViewTextBoxColumn82.HeaderText = "c_curt04"
        DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        '
        'DataGridViewTextBoxColumn83
        '
        DataGridViewTextBoxColumn83.DataPropertyName = "c_curt05"
        DataGridViewTextBoxColumn83.HeaderText = "c_curt05"
        DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        '
        'DataGridViewTextBoxColumn84
        '
        DataGridViewTextBoxColumn84.DataPropertyName = "c_curt06"
        DataGridViewTextBoxColumn84.HeaderText = "c_curt06"
        DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        '
        'DataGridViewTextBoxColumn85
        '
        DataGridViewTextBoxColumn85.DataPropertyName = "c_curt07"
        DataGridViewTextBoxColumn85.HeaderText = "c_curt07"
        DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        '
        'DataGridViewTextBoxColumn86
        '
        DataGridViewTextBoxColumn86.DataPropertyName = "c_curt08"
        DataGridViewTextBoxColumn86.HeaderText = "c_curt08"
        DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        '
        'DataGridViewTextBoxColumn87
        '
        DataGridViewTextBoxColumn87.DataPropertyName = "c_curt09"
        DataGridViewTextBoxColumn87.HeaderText = "c_curt09"
        DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        '
        'DataGridViewTextBoxColumn88
        '
        DataGridViewTextBoxColumn88.DataPropertyName = "c_curt10"
        DataGridViewTextBoxColumn88.HeaderText = "c_curt10"
        DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        '
        'DataGridViewTextBoxColumn89
        '
        DataGridViewTextBoxColumn89.DataPropertyName = "c_curt11"
        DataGridViewTextBoxColumn89.HeaderText = "c_curt11"
        DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        '
        'DataGridViewTextBoxColumn90
        '
        DataGridViewTextBoxColumn90.DataPropertyName = "c_curt12"
        DataGridViewTextBoxColumn90.HeaderText = "c_curt12"
        DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        '
        'DataGridViewTextBoxColumn91
        '
        DataGridViewTextBoxColumn91.DataPropertyName = "c_curt13"
        DataGridViewTextBoxColumn91.HeaderText = "c_curt13"
        DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        '
        'DataGridViewTextBoxColumn92
        '
        DataGridViewTextBoxColumn92.DataPropertyName = "c_last01"
        DataGridViewTextBoxColumn92.HeaderText = "c_last01"
        DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        '
        'DataGridViewTextBoxColumn93
        '
        DataGridViewTextBoxColumn93.DataPropertyName = "c_last02"
        DataGridViewTextBoxColumn93.HeaderText = "c_last02"
        DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        '
        'DataGridViewTextBoxColumn94
        '
        DataGridViewTextBoxColumn94.DataPropertyName = "c_last03"
        DataGridViewTextBoxColumn94.HeaderText = "c_last03"
        DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        '
        'DataGridViewTextBoxColumn95
        '
        DataGridViewTextBoxColumn95.DataPropertyName = "c_last04"
        DataGridViewTextBoxColumn95.HeaderText = "c_last04"
        DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        '
        'DataGridViewTextBoxColumn96
        '
        DataGridViewTextBoxColumn96.DataPropertyName = "c_last05"
        DataGridViewTextBoxColumn96.HeaderText = "c_last05"
        DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        '
        'DataGridViewTextBoxColumn97
        '
        DataGridViewTextBoxColumn97.DataPropertyName = "c_last06"
        DataGridViewTextBoxColumn97.HeaderText = "c_last06"
        DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        '
        'DataGridViewTextBoxColumn98
        '
        DataGridViewTextBoxColumn98.DataPropertyName = "c_last07"
        DataGridViewTextBoxColumn98.HeaderText = "c_last07"
        DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        '
        'DataGridViewTextBoxColumn99
        '
        DataGridViewTextBoxColumn99.DataPropertyName = "c_last08"
        DataGridViewTextBoxColumn99.HeaderText = "c_last08"
        DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        '
        'DataGridViewTextBoxColumn100
        '
        DataGridViewTextBoxColumn100.DataPropertyName = "c_last09"
        DataGridViewTextBoxColumn100.HeaderText = "c_last09"
        DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        '
        'DataGridViewTextBoxColumn101
        '
        DataGridViewTextBoxColumn101.DataPropertyName = "c_last10"
        DataGridViewTextBoxColumn101.HeaderText = "c_last10"
        DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101"
        '
        'DataGridViewTextBoxColumn102
        '
        DataGridViewTextBoxColumn102.DataPropertyName = "c_last11"
        DataGridViewTextBoxColumn102.HeaderText = "c_last11"
        DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102"
        '
        'DataGridViewTextBoxColumn103
        '
        DataGridViewTextBoxColumn103.DataPropertyName = "c_last12"
        DataGridViewTextBoxColumn103.HeaderText = "c_last12"
        DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103"
        '
        'DataGridViewTextBoxColumn104
        '
        DataGridViewTextBoxColumn104.DataPropertyName = "c_prev01"
        DataGridViewTextBoxColumn104.HeaderText = "c_prev01"
        DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104"
        '
        'DataGridViewTextBoxColumn105
        '
        DataGridViewTextBoxColumn105.DataPropertyName = "c_prev02"
        DataGridViewTextBoxColumn105.HeaderText = "c_prev02"
        DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        '
        'DataGridViewTextBoxColumn106
        '
        DataGridViewTextBoxColumn106.DataPropertyName = "c_prev03"
        DataGridViewTextBoxColumn106.HeaderText = "c_prev03"
        DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        '
        'DataGridViewTextBoxColumn107
        '
        DataGridViewTextBoxColumn107.DataPropertyName = "c_prev04"
        DataGridViewTextBoxColumn107.HeaderText = "c_prev04"
        DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107"
        '
        'DataGridViewTextBoxColumn108
        '
        DataGridViewTextBoxColumn108.DataPropertyName = "c_prev05"
        DataGridViewTextBoxColumn108.HeaderText = "c_prev05"
        DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108"
        '
        'DataGridViewTextBoxColumn109
        '
        DataGridViewTextBoxColumn109.DataPropertyName = "c_prev06"
        DataGridViewTextBoxColumn109.HeaderText = "c_prev06"
        DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109"
        '
        'DataGridViewTextBoxColumn110
        '
        DataGridViewTextBoxColumn110.DataPropertyName = "c_prev07"
        DataGridViewTextBoxColumn110.HeaderText = "c_prev07"
        DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110"
        '
        'DataGridViewTextBoxColumn111
        '
        DataGridViewTextBoxColumn111.DataPropertyName = "c_prev08"
        DataGridViewTextBoxColumn111.HeaderText = "c_prev08"
        DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111"
        '
        'DataGridViewTextBoxColumn112
        '
        DataGridViewTextBoxColumn112.DataPropertyName = "c_prev09"
        DataGridViewTextBoxColumn112.HeaderText = "c_prev09"
        DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112"
        '
        'DataGridViewTextBoxColumn113
        '
        DataGridViewTextBoxColumn113.DataPropertyName = "c_prev10"
        DataGridViewTextBoxColumn113.HeaderText = "c_prev10"
        DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113"
        '
        'DataGridViewTextBoxColumn114
        '
        DataGridViewTextBoxColumn114.DataPropertyName = "c_prev11"
        DataGridViewTextBoxColumn114.HeaderText = "c_prev11"
        DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114"
        '
        'DataGridViewTextBoxColumn115
        '
        DataGridViewTextBoxColumn115.DataPropertyName = "c_prev12"
        DataGridViewTextBoxColumn115.HeaderText = "c_prev12"
        DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115"
        '
        'DataGridViewTextBoxColumn116
        '
        DataGridViewTextBoxColumn116.DataPropertyName = "c_curtq01"
        DataGridViewTextBoxColumn116.HeaderText = "c_curtq01"
        DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116"
        '
        'DataGridViewTextBoxColumn117
        '
        DataGridViewTextBoxColumn117.DataPropertyName = "c_curtq02"
        DataGridViewTextBoxColumn117.HeaderText = "c_curtq02"
        DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117"
        '
        'DataGridViewTextBoxColumn118
        '
        DataGridViewTextBoxColumn118.DataPropertyName = "c_curtq03"
        DataGridViewTextBoxColumn118.HeaderText = "c_curtq03"
        DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118"
        '
        'DataGridViewTextBoxColumn119
        '
        DataGridViewTextBoxColumn119.DataPropertyName = "c_curtq04"
        DataGridViewTextBoxColumn119.HeaderText = "c_curtq04"
        DataGridViewTextBoxColumn119.Name = "DataGridViewTextBoxColumn119"
        '
        'DataGridViewTextBoxColumn120
        '
        DataGridViewTextBoxColumn120.DataPropertyName = "c_curtq05"
        DataGridViewTextBoxColumn120.HeaderText = "c_curtq05"
        DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120"
        '
        'DataGridViewTextBoxColumn121
        '
        DataGridViewTextBoxColumn121.DataPropertyName = "c_curtq06"
        DataGridViewTextBoxColumn121.HeaderText = "c_curtq06"
        DataGridViewTextBoxColumn121.Name = "DataGridViewTextBoxColumn121"
        '
        'DataGridViewTextBoxColumn122
        '
        DataGridViewTextBoxColumn122.DataPropertyName = "c_curtq07"
        DataGridViewTextBoxColumn122.HeaderText = "c_curtq07"
        DataGridViewTextBoxColumn122.Name = "DataGridViewTextBoxColumn122"
        '
        'DataGridViewTextBoxColumn123
        '
        DataGridViewTextBoxColumn123.DataPropertyName = "c_curtq08"
        DataGridViewTextBoxColumn123.HeaderText = "c_curtq08"
        DataGridViewTextBoxColumn123.Name = "DataGridViewTextBoxColumn123"
        '
        'DataGridViewTextBoxColumn124
        '
        DataGridViewTextBoxColumn124.DataPropertyName = "c_curtq09"
        DataGridViewTextBoxColumn124.HeaderText = "c_curtq09"
        DataGridViewTextBoxColumn124.Name = "DataGridViewTextBoxColumn124"
        '
        'DataGridViewTextBoxColumn125
        '
        DataGridViewTextBoxColumn125.DataPropertyName = "c_curtq10"
        DataGridViewTextBoxColumn125.HeaderText = "c_curtq10"
        DataGridViewTextBoxColumn125.Name = "DataGridViewTextBoxColumn125"
        '
        'DataGridViewTextBoxColumn126
        '
        DataGridViewTextBoxColumn126.DataPropertyName = "c_curtq11"
        DataGridViewTextBoxColumn126.HeaderText = "c_curtq11"
        DataGridViewTextBoxColumn126.Name = "DataGridViewTextBoxColumn126"
        '
        'DataGridViewTextBoxColumn127
        '
        DataGridViewTextBoxColumn127.DataPropertyName = "c_curtq12"
        DataGridViewTextBoxColumn127.HeaderText = "c_curtq12"
        DataGridViewTextBoxColumn127.Name = "DataGridViewTextBoxColumn127"
        '
        'DataGridViewTextBoxColumn128
        '
        DataGridViewTextBoxColumn128.DataPropertyName = "c_curtq13"
        DataGridViewTextBoxColumn128.HeaderText = "c_curtq13"
        DataGridViewTextBoxColumn128.Name = "DataGridViewTextBoxColumn128"
        '
        'DataGridViewTextBoxColumn129
        '
        DataGridViewTextBoxColumn129.DataPropertyName = "c_lastq01"
        DataGridViewTextBoxColumn129.HeaderText = "c_lastq01"
        DataGridViewTextBoxColumn129.Name = "DataGridViewTextBoxColumn129"
        '
        'DataGridViewTextBoxColumn130
        '
        DataGridViewTextBoxColumn130.DataPropertyName = "c_lastq02"
        DataGridViewTextBoxColumn130.HeaderText = "c_lastq02"
        DataGridViewTextBoxColumn130.Name = "DataGridViewTextBoxColumn130"
        '
        'DataGridViewTextBoxColumn131
        '
        DataGridViewTextBoxColumn131.DataPropertyName = "c_lastq03"
        DataGridViewTextBoxColumn131.HeaderText = "c_lastq03"
        DataGridViewTextBoxColumn131.Name = "DataGridViewTextBoxColumn131"
        '
        'DataGridViewTextBoxColumn132
        '
        DataGridViewTextBoxColumn132.DataPropertyName = "c_lastq04"
        DataGridViewTextBoxColumn132.HeaderText = "c_lastq04"
        DataGridViewTextBoxColumn132.Name = "DataGridViewTextBoxColumn132"
        '
        'DataGridViewTextBoxColumn133
        '
        DataGridViewTextBoxColumn133.DataPropertyName = "c_lastq05"
        DataGridViewTextBoxColumn133.HeaderText = "c_lastq05"
        DataGridViewTextBoxColumn133.Name = "DataGridViewTextBoxColumn133"
        '
        'DataGridViewTextBoxColumn134
        '
        DataGridViewTextBoxColumn134.DataPropertyName = "c_lastq06"
        DataGridViewTextBoxColumn134.HeaderText = "c_lastq06"
        DataGridViewTextBoxColumn134.Name = "DataGridViewTextBoxColumn134"
        '
        'DataGridViewTextBoxColumn135
        '
        DataGridViewTextBoxColumn135.DataPropertyName = "c_lastq07"
        DataGridViewTextBoxColumn135.HeaderText = "c_lastq07"
        DataGridViewTextBoxColumn135.Name = "DataGridViewTextBoxColumn135"
        '
        'DataGridViewTextBoxColumn136
        '
        DataGridViewTextBoxColumn136.DataPropertyName = "c_lastq08"
        DataGridViewTextBoxColumn136.HeaderText = "c_lastq08"
        DataGridViewTextBoxColumn136.Name = "DataGridViewTextBoxColumn136"
        '
        'DataGridViewTextBoxColumn137
        '
        DataGridViewTextBoxColumn137.DataPropertyName = "c_lastq09"
        DataGridViewTextBoxColumn137.HeaderText = "c_lastq09"
        DataGridViewTextBoxColumn137.Name = "DataGridViewTextBoxColumn137"
        '
        'DataGridViewTextBoxColumn138
        '
        DataGridViewTextBoxColumn138.DataPropertyName = "c_lastq10"
        DataGridViewTextBoxColumn138.HeaderText = "c_lastq10"
        DataGridViewTextBoxColumn138.Name = "DataGridViewTextBoxColumn138"
        '
        'DataGridViewTextBoxColumn139
        '
        DataGridViewTextBoxColumn139.DataPropertyName = "c_lastq11"
        DataGridViewTextBoxColumn139.HeaderText = "c_lastq11"
        DataGridViewTextBoxColumn139.Name = "DataGridViewTextBoxColumn139"
        '
        'DataGridViewTextBoxColumn140
        '
        DataGridViewTextBoxColumn140.DataPropertyName = "c_lastq12"
        DataGridViewTextBoxColumn140.HeaderText = "c_lastq12"
        DataGridViewTextBoxColumn140.Name = "DataGridViewTextBoxColumn140"
        '
        'c_prevq01
        '
        c_prevq01.DataPropertyName = "c_prevq01"
        c_prevq01.HeaderText = "c_prevq01"
        c_prevq01.Name = "c_prevq01"
        '
        'c_prevq02
        '
        c_prevq02.DataPropertyName = "c_prevq02"
        c_prevq02.HeaderText = "c_prevq02"
        c_prevq02.Name = "c_prevq02"
        '
        'c_prevq03
        '
        c_prevq03.DataPropertyName = "c_prevq03"
        c_prevq03.HeaderText = "c_prevq03"
        c_prevq03.Name = "c_prevq03"
        '
        'c_prevq04
        '
        c_prevq04.DataPropertyName = "c_prevq04"
        c_prevq04.HeaderText = "c_prevq04"
        c_prevq04.Name = "c_prevq04"
        '
        'c_prevq05
        '
        c_prevq05.DataPropertyName = "c_prevq05"
        c_prevq05.HeaderText = "c_prevq05"
        c_prevq05.Name = "c_prevq05"
        '
        'c_prevq06
        '
        c_prevq06.DataPropertyName = "c_prevq06"
        c_prevq06.HeaderText = "c_prevq06"
        c_prevq06.Name = "c_prevq06"
        '
        'c_prevq07
        '
        c_prevq07.DataPropertyName = "c_prevq07"
        c_prevq07.HeaderText = "c_prevq07"
        c_prevq07.Name = "c_prevq07"
        '
        'c_prevq08
        '
        c_prevq08.DataPropertyName = "c_prevq08"
        c_prevq08.HeaderText = "c_prevq08"
        c_prevq08.Name = "c_prevq08"
        '
        'c_prevq09
        '
        c_prevq09.DataPropertyName = "c_prevq09"
        c_prevq09.HeaderText = "c_prevq09"
        c_prevq09.Name = "c_prevq09"
        '
        'c_prevq10
        '
        c_prevq10.DataPropertyName = "c_prevq10"
        c_prevq10.HeaderText = "c_prevq10"
        c_prevq10.Name = "c_prevq10"
        '
        'c_prevq11
        '
        c_prevq11.DataPropertyName = "c_prevq11"
        c_prevq11.HeaderText = "c_prevq11"
        c_prevq11.Name = "c_prevq11"
        '
        'c_prevq12
        '
        c_prevq12.DataPropertyName = "c_prevq12"
        c_prevq12.HeaderText = "c_prevq12"
        c_prevq12.Name = "c_prevq12"
        '
        'DataGridViewTextBoxColumn141
        '
        DataGridViewTextBoxColumn141.DataPropertyName = "c_qty1"
        DataGridViewTextBoxColumn141.HeaderText = "c_qty1"
        DataGridViewTextBoxColumn141.Name = "DataGridViewTextBoxColumn141"
        '
        'DataGridViewTextBoxColumn142
        '
        DataGridViewTextBoxColumn142.DataPropertyName = "c_qty2"
        DataGridViewTextBoxColumn142.HeaderText = "c_qty2"
        DataGridViewTextBoxColumn142.Name = "DataGridViewTextBoxColumn142"
        '
        'DataGridViewTextBoxColumn143
        '
        DataGridViewTextBoxColumn143.DataPropertyName = "c_qty3"
        DataGridViewTextBoxColumn143.HeaderText = "c_qty3"
        DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143"
        '
        'DataGridViewTextBoxColumn144
        '
        DataGridViewTextBoxColumn144.DataPropertyName = "c_qty4"
        DataGridViewTextBoxColumn144.HeaderText = "c_qty4"
        DataGridViewTextBoxColumn144.Name = "DataGridViewTextBoxColumn144"
        '
        'DataGridViewTextBoxColumn145
        '
        DataGridViewTextBoxColumn145.DataPropertyName = "c_qty5"
        DataGridViewTextBoxColumn145.HeaderText = "c_qty5"
        DataGridViewTextBoxColumn145.Name = "DataGridViewTextBoxColumn145"
        '
        'DataGridViewTextBoxColumn146
        '
        DataGridViewTextBoxColumn146.DataPropertyName = "c_disc1"
        DataGridViewTextBoxColumn146.HeaderText = "c_disc1"
        DataGridViewTextBoxColumn146.Name = "DataGridViewTextBoxColumn146"
        '
        'DataGridViewTextBoxColumn147
        '
        DataGridViewTextBoxColumn147.DataPropertyName = "c_disc2"
        DataGridViewTextBoxColumn147.HeaderText = "c_disc2"
        DataGridViewTextBoxColumn147.Name = "DataGridViewTextBoxColumn147"
        '
        'DataGridViewTextBoxColumn148
        '
        DataGridViewTextBoxColumn148.DataPropertyName = "c_disc3"
        DataGridViewTextBoxColumn148.HeaderText = "c_disc3"
        DataGridViewTextBoxColumn148.Name = "DataGridViewTextBoxColumn148"
        '
        'DataGridViewTextBoxColumn149
        '
        DataGridViewTextBoxColumn149.DataPropertyName = "c_disc4"
        DataGridViewTextBoxColumn149.HeaderText = "c_disc4"
        DataGridViewTextBoxColumn149.Name = "DataGridViewTextBoxColumn149"
        '
        'DataGridViewTextBoxColumn150
        '
        DataGridViewTextBoxColumn150.DataPropertyName = "c_disc5"
        DataGridViewTextBoxColumn150.HeaderText = "c_disc5"
        DataGridViewTextBoxColumn150.Name = "DataGridViewTextBoxColumn150"
        '
        'DataGridViewTextBoxColumn151
        '
        DataGridViewTextBoxColumn151.DataPropertyName = "c_waste"
        DataGridViewTextBoxColumn151.HeaderText = "c_waste"
        DataGridViewTextBoxColumn151.Name = "DataGridViewTextBoxColumn151"
        '
        'DataGridViewCheckBoxColumn20
        '
        DataGridViewCheckBoxColumn20.DataPropertyName = "c_pointlock"
        DataGridViewCheckBoxColumn20.HeaderText = "c_pointlock"
        DataGridViewCheckBoxColumn20.Name = "DataGridViewCheckBoxColumn20"
        '
        'DataGridViewTextBoxColumn152
        '
        DataGridViewTextBoxColumn152.DataPropertyName = "c_webtype"
        DataGridViewTextBoxColumn152.HeaderText = "c_webtype"
        DataGridViewTextBoxColumn152.Name = "DataGridViewTextBoxColumn152"
        '
        'DataGridViewCheckBoxColumn21
        '
        DataGridViewCheckBoxColumn21.DataPropertyName = "c_taxable"
        DataGridViewCheckBoxColumn21.HeaderText = "c_taxable"
        DataGridViewCheckBoxColumn21.Name = "DataGridViewCheckBoxColumn21"
        '
        'DataGridViewTextBoxColumn153
        '
        DataGridViewTextBoxColumn153.DataPropertyName = "c_avgbox"
        DataGridViewTextBoxColumn153.HeaderText = "c_avgbox"
        DataGridViewTextBoxColumn153.Name = "DataGridViewTextBoxColumn153"
        '
        'DataGridViewTextBoxColumn154
        '
        DataGridViewTextBoxColumn154.DataPropertyName = "c_color"
        DataGridViewTextBoxColumn154.HeaderText = "c_color"
        DataGridViewTextBoxColumn154.Name = "DataGridViewTextBoxColumn154"
        '
        'DataGridViewCheckBoxColumn22
        '
        DataGridViewCheckBoxColumn22.DataPropertyName = "c_website"
        DataGridViewCheckBoxColumn22.HeaderText = "c_website"
        DataGridViewCheckBoxColumn22.Name = "DataGridViewCheckBoxColumn22"
        '
        'DataGridViewTextBoxColumn155
        '
        DataGridViewTextBoxColumn155.DataPropertyName = "c_webimage"
        DataGridViewTextBoxColumn155.HeaderText = "c_webimage"
        DataGridViewTextBoxColumn155.Name = "DataGridViewTextBoxColumn155"
        '
        'DataGridViewTextBoxColumn156
        '
        DataGridViewTextBoxColumn156.DataPropertyName = "c_altitems"
        DataGridViewTextBoxColumn156.HeaderText = "c_altitems"
        DataGridViewTextBoxColumn156.Name = "DataGridViewTextBoxColumn156"
        '
        'DataGridViewTextBoxColumn157
        '
        DataGridViewTextBoxColumn157.DataPropertyName = "c_popcode"
        DataGridViewTextBoxColumn157.HeaderText = "c_popcode"
        DataGridViewTextBoxColumn157.Name = "DataGridViewTextBoxColumn157"
        '
        'DataGridViewTextBoxColumn158
        '
        DataGridViewTextBoxColumn158.DataPropertyName = "c_mcwidth"
        DataGridViewTextBoxColumn158.HeaderText = "c_mcwidth"
        DataGridViewTextBoxColumn158.Name = "DataGridViewTextBoxColumn158"
        '
        'DataGridViewTextBoxColumn159
        '
        DataGridViewTextBoxColumn159.DataPropertyName = "c_mcheight"
        DataGridViewTextBoxColumn159.HeaderText = "c_mcheight"
        DataGridViewTextBoxColumn159.Name = "DataGridViewTextBoxColumn159"
        '
        'DataGridViewTextBoxColumn160
        '
        DataGridViewTextBoxColumn160.DataPropertyName = "c_mcrabbet"
        DataGridViewTextBoxColumn160.HeaderText = "c_mcrabbet"
        DataGridViewTextBoxColumn160.Name = "DataGridViewTextBoxColumn160"
        '
        'DataGridViewTextBoxColumn161
        '
        DataGridViewTextBoxColumn161.DataPropertyName = "c_misc01"
        DataGridViewTextBoxColumn161.HeaderText = "c_misc01"
        DataGridViewTextBoxColumn161.Name = "DataGridViewTextBoxColumn161"
        '
        'DataGridViewTextBoxColumn162
        '
        DataGridViewTextBoxColumn162.DataPropertyName = "c_misc02"
        DataGridViewTextBoxColumn162.HeaderText = "c_misc02"
        DataGridViewTextBoxColumn162.Name = "DataGridViewTextBoxColumn162"
        '
        'DataGridViewTextBoxColumn163
        '
        DataGridViewTextBoxColumn163.DataPropertyName = "c_misc03"
        DataGridViewTextBoxColumn163.HeaderText = "c_misc03"
        DataGridViewTextBoxColumn163.Name = "DataGridViewTextBoxColumn163"
        '
        'DataGridViewTextBoxColumn164
        '
        DataGridViewTextBoxColumn164.DataPropertyName = "c_misc04"
        DataGridViewTextBoxColumn164.HeaderText = "c_misc04"
        DataGridViewTextBoxColumn164.Name = "DataGridViewTextBoxColumn164"
        '
        'DataGridViewTextBoxColumn165
        '
        DataGridViewTextBoxColumn165.DataPropertyName = "c_misc05"
        DataGridViewTextBoxColumn165.HeaderText = "c_misc05"
        DataGridViewTextBoxColumn165.Name = "DataGridViewTextBoxColumn165"
        '
        'DataGridViewTextBoxColumn166
        '
        DataGridViewTextBoxColumn166.DataPropertyName = "c_altvnd1"
        DataGridViewTextBoxColumn166.HeaderText = "c_altvnd1"
        DataGridViewTextBoxColumn166.Name = "DataGridViewTextBoxColumn166"
        '
        'DataGridViewTextBoxColumn167
        '
        DataGridViewTextBoxColumn167.DataPropertyName = "c_altvpn1"
        DataGridViewTextBoxColumn167.HeaderText = "c_altvpn1"
        DataGridViewTextBoxColumn167.Name = "DataGridViewTextBoxColumn167"
        '
        'DataGridViewTextBoxColumn168
        '
        DataGridViewTextBoxColumn168.DataPropertyName = "c_altcost1"
        DataGridViewTextBoxColumn168.HeaderText = "c_altcost1"
        DataGridViewTextBoxColumn168.Name = "DataGridViewTextBoxColumn168"
        '
        'DataGridViewTextBoxColumn169
        '
        DataGridViewTextBoxColumn169.DataPropertyName = "c_altvnd2"
        DataGridViewTextBoxColumn169.HeaderText = "c_altvnd2"
        DataGridViewTextBoxColumn169.Name = "DataGridViewTextBoxColumn169"
        '
        'DataGridViewTextBoxColumn170
        '
        DataGridViewTextBoxColumn170.DataPropertyName = "c_altvpn2"
        DataGridViewTextBoxColumn170.HeaderText = "c_altvpn2"
        DataGridViewTextBoxColumn170.Name = "DataGridViewTextBoxColumn170"
        '
        'DataGridViewTextBoxColumn171
        '
        DataGridViewTextBoxColumn171.DataPropertyName = "c_altcost2"
        DataGridViewTextBoxColumn171.HeaderText = "c_altcost2"
        DataGridViewTextBoxColumn171.Name = "DataGridViewTextBoxColumn171"
        '
        'DataGridViewTextBoxColumn172
        '
        DataGridViewTextBoxColumn172.DataPropertyName = "c_altvnd3"
        DataGridViewTextBoxColumn172.HeaderText = "c_altvnd3"
        DataGridViewTextBoxColumn172.Name = "DataGridViewTextBoxColumn172"
        '
        'DataGridViewTextBoxColumn173
        '
        DataGridViewTextBoxColumn173.DataPropertyName = "c_altvpn3"
        DataGridViewTextBoxColumn173.HeaderText = "c_altvpn3"
        DataGridViewTextBoxColumn173.Name = "DataGridViewTextBoxColumn173"
        '
        'DataGridViewTextBoxColumn174
        '
        DataGridViewTextBoxColumn174.DataPropertyName = "c_altcost3"
        DataGridViewTextBoxColumn174.HeaderText = "c_altcost3"
        DataGridViewTextBoxColumn174.Name = "DataGridViewTextBoxColumn174"
        '
        'DataGridViewTextBoxColumn175
        '
        DataGridViewTextBoxColumn175.DataPropertyName = "c_frmtype"
        DataGridViewTextBoxColumn175.HeaderText = "c_frmtype"
        DataGridViewTextBoxColumn175.Name = "DataGridViewTextBoxColumn175"
        '
        'DataGridViewTextBoxColumn176
        '
        DataGridViewTextBoxColumn176.DataPropertyName = "c_ml1"
        DataGridViewTextBoxColumn176.HeaderText = "c_ml1"
        DataGridViewTextBoxColumn176.Name = "DataGridViewTextBoxColumn176"
        '
        'DataGridViewTextBoxColumn177
        '
        DataGridViewTextBoxColumn177.DataPropertyName = "c_ml2"
        DataGridViewTextBoxColumn177.HeaderText = "c_ml2"
        DataGridViewTextBoxColumn177.Name = "DataGridViewTextBoxColumn177"
        '
        'DataGridViewTextBoxColumn178
        '
        DataGridViewTextBoxColumn178.DataPropertyName = "c_ml3"
        DataGridViewTextBoxColumn178.HeaderText = "c_ml3"
        DataGridViewTextBoxColumn178.Name = "DataGridViewTextBoxColumn178"
        '
        'DataGridViewTextBoxColumn179
        '
        DataGridViewTextBoxColumn179.DataPropertyName = "c_lstsync"
        DataGridViewTextBoxColumn179.HeaderText = "c_lstsync"
        DataGridViewTextBoxColumn179.Name = "DataGridViewTextBoxColumn179"
        '
        'DataGridViewTextBoxColumn180
        '
        DataGridViewTextBoxColumn180.DataPropertyName = "c_notes"
        DataGridViewTextBoxColumn180.HeaderText = "c_notes"
        DataGridViewTextBoxColumn180.Name = "DataGridViewTextBoxColumn180"
        '
        'c_pouom
        '
        c_pouom.DataPropertyName = "c_pouom"
        c_pouom.HeaderText = "c_pouom"
        c_pouom.Name = "c_pouom"
        '
        'c_poaltqty
        '
        c_poaltqty.DataPropertyName = "c_poaltqty"
        c_poaltqty.HeaderText = "c_poaltqty"
        c_poaltqty.Name = "c_poaltqty"
        '
        'c_spare1
        '
        c_spare1.DataPropertyName = "c_spare1"
        c_spare1.HeaderText = "c_spare1"
        c_spare1.Name = "c_spare1"
        '
        'c_spare2
        '
        c_spare2.DataPropertyName = "c_spare2"
        c_spare2.HeaderText = "c_spare2"
        c_spare2.Name = "c_spare2"
        '
        'c_spare3
        '
        c_spare3.DataPropertyName = "c_spare3"
        c_spare3.HeaderText = "c_spare3"
        c_spare3.Name = "c_spare3"
        '
        'c_spare4
        '
        c_spare4.DataPropertyName = "c_spare4"
        c_spare4.HeaderText = "c_spare4"
        c_spare4.Name = "c_spare4"
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(21, 3)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(101, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Inventory File"
        '
        'BaseBindingNavigator
        '
        Me.BaseBindingNavigator.AddNewItem = Nothing
        Me.BaseBindingNavigator.BindingSource = Me.InventoryBindingSource
        Me.BaseBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BaseBindingNavigator.DeleteItem = Nothing
        Me.BaseBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BaseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdMoveFirstRec, Me.CmdMovePrvRec, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.CmdMoveNextRec, Me.CmdMoveLastRec, Me.BindingNavigatorSeparator2, Me.CmdAddNewRec, Me.ToolStripSeparator2, Me.CmdDeleteRec, Me.ToolStripSeparator3, Me.CmdSaveAll, Me.ToolStripSeparator1})
        Me.BaseBindingNavigator.Location = New System.Drawing.Point(0, 681)
        Me.BaseBindingNavigator.MoveFirstItem = Me.CmdMoveFirstRec
        Me.BaseBindingNavigator.MoveLastItem = Me.CmdMoveLastRec
        Me.BaseBindingNavigator.MoveNextItem = Me.CmdMoveNextRec
        Me.BaseBindingNavigator.MovePreviousItem = Me.CmdMovePrvRec
        Me.BaseBindingNavigator.Name = "BaseBindingNavigator"
        Me.BaseBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BaseBindingNavigator.Size = New System.Drawing.Size(1084, 25)
        Me.BaseBindingNavigator.TabIndex = 32
        Me.BaseBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'CmdMoveFirstRec
        '
        Me.CmdMoveFirstRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdMoveFirstRec.Image = CType(resources.GetObject("CmdMoveFirstRec.Image"), System.Drawing.Image)
        Me.CmdMoveFirstRec.Name = "CmdMoveFirstRec"
        Me.CmdMoveFirstRec.RightToLeftAutoMirrorImage = True
        Me.CmdMoveFirstRec.Size = New System.Drawing.Size(23, 22)
        Me.CmdMoveFirstRec.Text = "Move first"
        '
        'CmdMovePrvRec
        '
        Me.CmdMovePrvRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdMovePrvRec.Image = CType(resources.GetObject("CmdMovePrvRec.Image"), System.Drawing.Image)
        Me.CmdMovePrvRec.Name = "CmdMovePrvRec"
        Me.CmdMovePrvRec.RightToLeftAutoMirrorImage = True
        Me.CmdMovePrvRec.Size = New System.Drawing.Size(23, 22)
        Me.CmdMovePrvRec.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'CmdMoveNextRec
        '
        Me.CmdMoveNextRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdMoveNextRec.Image = CType(resources.GetObject("CmdMoveNextRec.Image"), System.Drawing.Image)
        Me.CmdMoveNextRec.Name = "CmdMoveNextRec"
        Me.CmdMoveNextRec.RightToLeftAutoMirrorImage = True
        Me.CmdMoveNextRec.Size = New System.Drawing.Size(23, 22)
        Me.CmdMoveNextRec.Text = "Move next"
        '
        'CmdMoveLastRec
        '
        Me.CmdMoveLastRec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdMoveLastRec.Image = CType(resources.GetObject("CmdMoveLastRec.Image"), System.Drawing.Image)
        Me.CmdMoveLastRec.Name = "CmdMoveLastRec"
        Me.CmdMoveLastRec.RightToLeftAutoMirrorImage = True
        Me.CmdMoveLastRec.Size = New System.Drawing.Size(23, 22)
        Me.CmdMoveLastRec.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'CmdAddNewRec
        '
        Me.CmdAddNewRec.Image = CType(resources.GetObject("CmdAddNewRec.Image"), System.Drawing.Image)
        Me.CmdAddNewRec.Name = "CmdAddNewRec"
        Me.CmdAddNewRec.RightToLeftAutoMirrorImage = True
        Me.CmdAddNewRec.Size = New System.Drawing.Size(49, 22)
        Me.CmdAddNewRec.Text = "Add"
        Me.CmdAddNewRec.ToolTipText = "Add a new record"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'CmdDeleteRec
        '
        Me.CmdDeleteRec.Image = CType(resources.GetObject("CmdDeleteRec.Image"), System.Drawing.Image)
        Me.CmdDeleteRec.Name = "CmdDeleteRec"
        Me.CmdDeleteRec.RightToLeftAutoMirrorImage = True
        Me.CmdDeleteRec.Size = New System.Drawing.Size(60, 22)
        Me.CmdDeleteRec.Text = "Delete"
        Me.CmdDeleteRec.ToolTipText = "Delete this current record"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'CmdSaveAll
        '
        Me.CmdSaveAll.Image = CType(resources.GetObject("CmdSaveAll.Image"), System.Drawing.Image)
        Me.CmdSaveAll.Name = "CmdSaveAll"
        Me.CmdSaveAll.Size = New System.Drawing.Size(68, 22)
        Me.CmdSaveAll.Text = "Save All"
        Me.CmdSaveAll.ToolTipText = "Save all changes back tooi Store"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'InventoryTableAdapter
        '
        Me.InventoryTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AdjustTableAdapter = Me.AdjustTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BomKitTableAdapter = Me.BomKitTableAdapter
        Me.TableAdapterManager.DetailsTableAdapter = Nothing
        Me.TableAdapterManager.GlobalPriceTableAdapter = Nothing
        Me.TableAdapterManager.InventoryTableAdapter = Me.InventoryTableAdapter
        Me.TableAdapterManager.MasterTableAdapter = Nothing
        Me.TableAdapterManager.poShipToTableAdapter = Nothing
        Me.TableAdapterManager.SubInvtListTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.VendorTableAdapter = Nothing
        '
        'AdjustTableAdapter
        '
        Me.AdjustTableAdapter.ClearBeforeFill = True
        '
        'BomKitTableAdapter
        '
        Me.BomKitTableAdapter.ClearBeforeFill = True
        '
        'm_TypeIDFilterCustNo
        '
        Me.m_TypeIDFilterCustNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_TypeIDFilterCustNo.Location = New System.Drawing.Point(73, 631)
        Me.m_TypeIDFilterCustNo.MaxLength = 15
        Me.m_TypeIDFilterCustNo.Name = "m_TypeIDFilterCustNo"
        Me.m_TypeIDFilterCustNo.Size = New System.Drawing.Size(125, 20)
        Me.m_TypeIDFilterCustNo.TabIndex = 1
        '
        'm_TypeIDFilter
        '
        Me.m_TypeIDFilter.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_TypeIDFilter.Location = New System.Drawing.Point(73, 607)
        Me.m_TypeIDFilter.MaxLength = 50
        Me.m_TypeIDFilter.Name = "m_TypeIDFilter"
        Me.m_TypeIDFilter.Size = New System.Drawing.Size(243, 20)
        Me.m_TypeIDFilter.TabIndex = 0
        '
        'm_WarehouseCheckBox
        '
        Me.m_WarehouseCheckBox.AutoSize = True
        Me.m_WarehouseCheckBox.Location = New System.Drawing.Point(319, 598)
        Me.m_WarehouseCheckBox.Name = "m_WarehouseCheckBox"
        Me.m_WarehouseCheckBox.Size = New System.Drawing.Size(132, 17)
        Me.m_WarehouseCheckBox.TabIndex = 61
        Me.m_WarehouseCheckBox.TabStop = False
        Me.m_WarehouseCheckBox.Text = "Warehouse (001 Only)"
        Me.m_WarehouseCheckBox.UseVisualStyleBackColor = True
        '
        'm_FilterKit
        '
        Me.m_FilterKit.AutoSize = True
        Me.m_FilterKit.Location = New System.Drawing.Point(247, 584)
        Me.m_FilterKit.Name = "m_FilterKit"
        Me.m_FilterKit.Size = New System.Drawing.Size(63, 17)
        Me.m_FilterKit.TabIndex = 62
        Me.m_FilterKit.TabStop = False
        Me.m_FilterKit.Text = "Filter Kit"
        Me.m_FilterKit.UseVisualStyleBackColor = True
        '
        'm_FilterAdjust
        '
        Me.m_FilterAdjust.AutoSize = True
        Me.m_FilterAdjust.Location = New System.Drawing.Point(319, 616)
        Me.m_FilterAdjust.Name = "m_FilterAdjust"
        Me.m_FilterAdjust.Size = New System.Drawing.Size(83, 17)
        Me.m_FilterAdjust.TabIndex = 63
        Me.m_FilterAdjust.TabStop = False
        Me.m_FilterAdjust.Text = "Adjustments"
        Me.m_FilterAdjust.UseVisualStyleBackColor = True
        '
        'm_CmdUpdate
        '
        Me.m_CmdUpdate.Location = New System.Drawing.Point(816, 630)
        Me.m_CmdUpdate.Name = "m_CmdUpdate"
        Me.m_CmdUpdate.Size = New System.Drawing.Size(50, 23)
        Me.m_CmdUpdate.TabIndex = 82
        Me.m_CmdUpdate.TabStop = False
        Me.m_CmdUpdate.Text = "Update"
        Me.m_CmdUpdate.UseVisualStyleBackColor = True
        '
        'm_RadioUOM
        '
        Me.m_RadioUOM.AutoSize = True
        Me.m_RadioUOM.Location = New System.Drawing.Point(417, 534)
        Me.m_RadioUOM.Name = "m_RadioUOM"
        Me.m_RadioUOM.Size = New System.Drawing.Size(64, 17)
        Me.m_RadioUOM.TabIndex = 81
        Me.m_RadioUOM.Text = "All-UOM"
        Me.m_RadioUOM.UseVisualStyleBackColor = True
        '
        'm_TextReplace
        '
        Me.m_TextReplace.Location = New System.Drawing.Point(509, 636)
        Me.m_TextReplace.MaxLength = 75
        Me.m_TextReplace.Name = "m_TextReplace"
        Me.m_TextReplace.Size = New System.Drawing.Size(300, 20)
        Me.m_TextReplace.TabIndex = 78
        '
        'm_TextFind
        '
        Me.m_TextFind.Location = New System.Drawing.Point(509, 616)
        Me.m_TextFind.MaxLength = 75
        Me.m_TextFind.Name = "m_TextFind"
        Me.m_TextFind.Size = New System.Drawing.Size(300, 20)
        Me.m_TextFind.TabIndex = 77
        '
        'm_AddNewWarehouse
        '
        Me.m_AddNewWarehouse.AutoSize = True
        Me.m_AddNewWarehouse.Location = New System.Drawing.Point(917, 266)
        Me.m_AddNewWarehouse.Name = "m_AddNewWarehouse"
        Me.m_AddNewWarehouse.Size = New System.Drawing.Size(109, 13)
        Me.m_AddNewWarehouse.TabIndex = 83
        Me.m_AddNewWarehouse.TabStop = True
        Me.m_AddNewWarehouse.Text = "Add New Warehouse"
        '
        'm_RadioOnHand
        '
        Me.m_RadioOnHand.AutoSize = True
        Me.m_RadioOnHand.Location = New System.Drawing.Point(490, 534)
        Me.m_RadioOnHand.Name = "m_RadioOnHand"
        Me.m_RadioOnHand.Size = New System.Drawing.Size(114, 17)
        Me.m_RadioOnHand.TabIndex = 84
        Me.m_RadioOnHand.Text = "Set OnHand (Test)"
        Me.m_RadioOnHand.UseVisualStyleBackColor = True
        '
        'm_RadioZeroOut
        '
        Me.m_RadioZeroOut.AutoSize = True
        Me.m_RadioZeroOut.Location = New System.Drawing.Point(583, 553)
        Me.m_RadioZeroOut.Name = "m_RadioZeroOut"
        Me.m_RadioZeroOut.Size = New System.Drawing.Size(108, 17)
        Me.m_RadioZeroOut.TabIndex = 242
        Me.m_RadioZeroOut.Text = "Zero Out Onhand"
        Me.m_RadioZeroOut.UseVisualStyleBackColor = True
        '
        'm_RadioZeroPrice
        '
        Me.m_RadioZeroPrice.AutoSize = True
        Me.m_RadioZeroPrice.Location = New System.Drawing.Point(694, 552)
        Me.m_RadioZeroPrice.Name = "m_RadioZeroPrice"
        Me.m_RadioZeroPrice.Size = New System.Drawing.Size(74, 17)
        Me.m_RadioZeroPrice.TabIndex = 243
        Me.m_RadioZeroPrice.Text = "Zero Price"
        Me.m_RadioZeroPrice.UseVisualStyleBackColor = True
        '
        'm_CmdDelete
        '
        Me.m_CmdDelete.Location = New System.Drawing.Point(893, 630)
        Me.m_CmdDelete.Name = "m_CmdDelete"
        Me.m_CmdDelete.Size = New System.Drawing.Size(50, 23)
        Me.m_CmdDelete.TabIndex = 244
        Me.m_CmdDelete.TabStop = False
        Me.m_CmdDelete.Text = "Delete"
        Me.m_CmdDelete.UseVisualStyleBackColor = True
        '
        'm_RadioUOM2
        '
        Me.m_RadioUOM2.AutoSize = True
        Me.m_RadioUOM2.Location = New System.Drawing.Point(226, 556)
        Me.m_RadioUOM2.Name = "m_RadioUOM2"
        Me.m_RadioUOM2.Size = New System.Drawing.Size(78, 17)
        Me.m_RadioUOM2.TabIndex = 246
        Me.m_RadioUOM2.Text = "Vend-UOM"
        Me.m_RadioUOM2.UseVisualStyleBackColor = True
        '
        'm_RadioCatalog
        '
        Me.m_RadioCatalog.AutoSize = True
        Me.m_RadioCatalog.Location = New System.Drawing.Point(491, 556)
        Me.m_RadioCatalog.Name = "m_RadioCatalog"
        Me.m_RadioCatalog.Size = New System.Drawing.Size(61, 17)
        Me.m_RadioCatalog.TabIndex = 247
        Me.m_RadioCatalog.Text = "Catalog"
        Me.m_RadioCatalog.UseVisualStyleBackColor = True
        '
        'm_RadioVendNo
        '
        Me.m_RadioVendNo.AutoSize = True
        Me.m_RadioVendNo.Location = New System.Drawing.Point(418, 556)
        Me.m_RadioVendNo.Name = "m_RadioVendNo"
        Me.m_RadioVendNo.Size = New System.Drawing.Size(59, 17)
        Me.m_RadioVendNo.TabIndex = 248
        Me.m_RadioVendNo.Text = "Vendor"
        Me.m_RadioVendNo.UseVisualStyleBackColor = True
        '
        'm_RadioZeroOutChkCost
        '
        Me.m_RadioZeroOutChkCost.AutoSize = True
        Me.m_RadioZeroOutChkCost.Location = New System.Drawing.Point(583, 571)
        Me.m_RadioZeroOutChkCost.Name = "m_RadioZeroOutChkCost"
        Me.m_RadioZeroOutChkCost.Size = New System.Drawing.Size(85, 17)
        Me.m_RadioZeroOutChkCost.TabIndex = 249
        Me.m_RadioZeroOutChkCost.TabStop = False
        Me.m_RadioZeroOutChkCost.Text = "Include Cost"
        Me.m_RadioZeroOutChkCost.UseVisualStyleBackColor = True
        '
        'm_RadioLoc
        '
        Me.m_RadioLoc.AutoSize = True
        Me.m_RadioLoc.Location = New System.Drawing.Point(150, 557)
        Me.m_RadioLoc.Name = "m_RadioLoc"
        Me.m_RadioLoc.Size = New System.Drawing.Size(71, 17)
        Me.m_RadioLoc.TabIndex = 250
        Me.m_RadioLoc.Text = "Vend-Loc"
        Me.m_RadioLoc.UseVisualStyleBackColor = True
        '
        'm_RadioUOM3
        '
        Me.m_RadioUOM3.AutoSize = True
        Me.m_RadioUOM3.Location = New System.Drawing.Point(226, 535)
        Me.m_RadioUOM3.Name = "m_RadioUOM3"
        Me.m_RadioUOM3.Size = New System.Drawing.Size(91, 17)
        Me.m_RadioUOM3.TabIndex = 252
        Me.m_RadioUOM3.Text = "Vend-PO-uom"
        Me.m_RadioUOM3.UseVisualStyleBackColor = True
        '
        'm_RadioCatUOM3
        '
        Me.m_RadioCatUOM3.AutoSize = True
        Me.m_RadioCatUOM3.Location = New System.Drawing.Point(319, 533)
        Me.m_RadioCatUOM3.Name = "m_RadioCatUOM3"
        Me.m_RadioCatUOM3.Size = New System.Drawing.Size(82, 17)
        Me.m_RadioCatUOM3.TabIndex = 254
        Me.m_RadioCatUOM3.Text = "Cat-PO-uom"
        Me.m_RadioCatUOM3.UseVisualStyleBackColor = True
        '
        'm_RadioCatUOM2
        '
        Me.m_RadioCatUOM2.AutoSize = True
        Me.m_RadioCatUOM2.Location = New System.Drawing.Point(319, 554)
        Me.m_RadioCatUOM2.Name = "m_RadioCatUOM2"
        Me.m_RadioCatUOM2.Size = New System.Drawing.Size(69, 17)
        Me.m_RadioCatUOM2.TabIndex = 253
        Me.m_RadioCatUOM2.Text = "Cat-UOM"
        Me.m_RadioCatUOM2.UseVisualStyleBackColor = True
        '
        'm_RadioDisContinue
        '
        Me.m_RadioDisContinue.AutoSize = True
        Me.m_RadioDisContinue.Location = New System.Drawing.Point(13, 558)
        Me.m_RadioDisContinue.Name = "m_RadioDisContinue"
        Me.m_RadioDisContinue.Size = New System.Drawing.Size(127, 17)
        Me.m_RadioDisContinue.TabIndex = 255
        Me.m_RadioDisContinue.Text = "Descrip-DisContinued"
        Me.m_RadioDisContinue.UseVisualStyleBackColor = True
        '
        'm_RadioDisContinueCat
        '
        Me.m_RadioDisContinueCat.AutoSize = True
        Me.m_RadioDisContinueCat.Location = New System.Drawing.Point(3, 535)
        Me.m_RadioDisContinueCat.Name = "m_RadioDisContinueCat"
        Me.m_RadioDisContinueCat.Size = New System.Drawing.Size(107, 17)
        Me.m_RadioDisContinueCat.TabIndex = 256
        Me.m_RadioDisContinueCat.Text = "Cat-DisContinued"
        Me.m_RadioDisContinueCat.UseVisualStyleBackColor = True
        '
        'CmdDelGone
        '
        Me.CmdDelGone.Location = New System.Drawing.Point(921, 486)
        Me.CmdDelGone.Name = "CmdDelGone"
        Me.CmdDelGone.Size = New System.Drawing.Size(100, 23)
        Me.CmdDelGone.TabIndex = 257
        Me.CmdDelGone.TabStop = False
        Me.CmdDelGone.Text = "Delete (Gone)"
        Me.CmdDelGone.UseVisualStyleBackColor = True
        '
        'CmdBuildWidth
        '
        Me.CmdBuildWidth.Location = New System.Drawing.Point(920, 454)
        Me.CmdBuildWidth.Name = "CmdBuildWidth"
        Me.CmdBuildWidth.Size = New System.Drawing.Size(100, 23)
        Me.CmdBuildWidth.TabIndex = 258
        Me.CmdBuildWidth.TabStop = False
        Me.CmdBuildWidth.Text = "Build Width"
        Me.CmdBuildWidth.UseVisualStyleBackColor = True
        '
        'm_BldMetalImage
        '
        Me.m_BldMetalImage.AutoSize = True
        Me.m_BldMetalImage.Location = New System.Drawing.Point(779, 564)
        Me.m_BldMetalImage.Name = "m_BldMetalImage"
        Me.m_BldMetalImage.Size = New System.Drawing.Size(173, 13)
        Me.m_BldMetalImage.TabIndex = 259
        Me.m_BldMetalImage.TabStop = True
        Me.m_BldMetalImage.Text = "Build Metal Moulding Image Names"
        '
        'm_RadioUndoMetal
        '
        Me.m_RadioUndoMetal.AutoSize = True
        Me.m_RadioUndoMetal.Location = New System.Drawing.Point(111, 533)
        Me.m_RadioUndoMetal.Name = "m_RadioUndoMetal"
        Me.m_RadioUndoMetal.Size = New System.Drawing.Size(111, 17)
        Me.m_RadioUndoMetal.TabIndex = 261
        Me.m_RadioUndoMetal.Text = "Undo-Metal(Vend)"
        Me.m_RadioUndoMetal.UseVisualStyleBackColor = True
        '
        'm_RadioVendColor
        '
        Me.m_RadioVendColor.AutoSize = True
        Me.m_RadioVendColor.Location = New System.Drawing.Point(319, 575)
        Me.m_RadioVendColor.Name = "m_RadioVendColor"
        Me.m_RadioVendColor.Size = New System.Drawing.Size(77, 17)
        Me.m_RadioVendColor.TabIndex = 262
        Me.m_RadioVendColor.Text = "Vend-Color"
        Me.m_RadioVendColor.UseVisualStyleBackColor = True
        '
        'm_RadioResetLoc
        '
        Me.m_RadioResetLoc.AutoSize = True
        Me.m_RadioResetLoc.Location = New System.Drawing.Point(418, 576)
        Me.m_RadioResetLoc.Name = "m_RadioResetLoc"
        Me.m_RadioResetLoc.Size = New System.Drawing.Size(97, 17)
        Me.m_RadioResetLoc.TabIndex = 263
        Me.m_RadioResetLoc.Text = "Reset Location"
        Me.m_RadioResetLoc.UseVisualStyleBackColor = True
        '
        'm_RadioReplaceLoc
        '
        Me.m_RadioReplaceLoc.AutoSize = True
        Me.m_RadioReplaceLoc.Location = New System.Drawing.Point(513, 576)
        Me.m_RadioReplaceLoc.Name = "m_RadioReplaceLoc"
        Me.m_RadioReplaceLoc.Size = New System.Drawing.Size(66, 17)
        Me.m_RadioReplaceLoc.TabIndex = 264
        Me.m_RadioReplaceLoc.Text = "Location"
        Me.m_RadioReplaceLoc.UseVisualStyleBackColor = True
        '
        'm_RemoveReturnKey
        '
        Me.m_RemoveReturnKey.AutoSize = True
        Me.m_RemoveReturnKey.Location = New System.Drawing.Point(784, 529)
        Me.m_RemoveReturnKey.Name = "m_RemoveReturnKey"
        Me.m_RemoveReturnKey.Size = New System.Drawing.Size(145, 13)
        Me.m_RemoveReturnKey.TabIndex = 265
        Me.m_RemoveReturnKey.TabStop = True
        Me.m_RemoveReturnKey.Text = "Remove ReturnKey (Descrip)"
        '
        'C_descripTextBox
        '
        Me.C_descripTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_descrip", True))
        Me.C_descripTextBox.Location = New System.Drawing.Point(353, 10)
        Me.C_descripTextBox.MaxLength = 50
        Me.C_descripTextBox.Name = "C_descripTextBox"
        Me.C_descripTextBox.ReadOnly = True
        Me.C_descripTextBox.Size = New System.Drawing.Size(241, 20)
        Me.C_descripTextBox.TabIndex = 266
        Me.C_descripTextBox.TabStop = False
        '
        'm_TotUpdTextBox
        '
        Me.m_TotUpdTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.m_TotUpdTextBox.Location = New System.Drawing.Point(924, 311)
        Me.m_TotUpdTextBox.MaxLength = 15
        Me.m_TotUpdTextBox.Name = "m_TotUpdTextBox"
        Me.m_TotUpdTextBox.ReadOnly = True
        Me.m_TotUpdTextBox.Size = New System.Drawing.Size(100, 20)
        Me.m_TotUpdTextBox.TabIndex = 267
        Me.m_TotUpdTextBox.TabStop = False
        Me.m_TotUpdTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'm_RemoveReturnKeyVend
        '
        Me.m_RemoveReturnKeyVend.AutoSize = True
        Me.m_RemoveReturnKeyVend.Location = New System.Drawing.Point(784, 547)
        Me.m_RemoveReturnKeyVend.Name = "m_RemoveReturnKeyVend"
        Me.m_RemoveReturnKeyVend.Size = New System.Drawing.Size(143, 13)
        Me.m_RemoveReturnKeyVend.TabIndex = 268
        Me.m_RemoveReturnKeyVend.TabStop = True
        Me.m_RemoveReturnKeyVend.Text = "Remove ReturnKey (Vendor)"
        '
        'C_vendnoTextBox
        '
        Me.C_vendnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_vendno", True))
        Me.C_vendnoTextBox.Location = New System.Drawing.Point(924, 288)
        Me.C_vendnoTextBox.Name = "C_vendnoTextBox"
        Me.C_vendnoTextBox.ReadOnly = True
        Me.C_vendnoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.C_vendnoTextBox.TabIndex = 269
        Me.C_vendnoTextBox.TabStop = False
        '
        'm_RadioVndToCat
        '
        Me.m_RadioVndToCat.AutoSize = True
        Me.m_RadioVndToCat.Location = New System.Drawing.Point(151, 580)
        Me.m_RadioVndToCat.Name = "m_RadioVndToCat"
        Me.m_RadioVndToCat.Size = New System.Drawing.Size(69, 17)
        Me.m_RadioVndToCat.TabIndex = 270
        Me.m_RadioVndToCat.Text = "Vend-Cat"
        Me.m_RadioVndToCat.UseVisualStyleBackColor = True
        '
        'm_FilterWhat
        '
        Me.m_FilterWhat.AutoSize = True
        Me.m_FilterWhat.Location = New System.Drawing.Point(73, 657)
        Me.m_FilterWhat.Name = "m_FilterWhat"
        Me.m_FilterWhat.Size = New System.Drawing.Size(182, 17)
        Me.m_FilterWhat.TabIndex = 271
        Me.m_FilterWhat.TabStop = False
        Me.m_FilterWhat.Text = "By 1-ItemNo/2-Vendor/0-Catalog"
        Me.m_FilterWhat.ThreeState = True
        Me.m_FilterWhat.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.m_CmdUpPeriods)
        Me.Panel1.Controls.Add(Me.m_CheckBoxLastYear)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.m_To_DateTimePicker)
        Me.Panel1.Controls.Add(Label5)
        Me.Panel1.Location = New System.Drawing.Point(855, 345)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(217, 100)
        Me.Panel1.TabIndex = 273
        '
        'm_CmdUpPeriods
        '
        Me.m_CmdUpPeriods.Location = New System.Drawing.Point(155, 70)
        Me.m_CmdUpPeriods.Name = "m_CmdUpPeriods"
        Me.m_CmdUpPeriods.Size = New System.Drawing.Size(50, 23)
        Me.m_CmdUpPeriods.TabIndex = 256
        Me.m_CmdUpPeriods.TabStop = False
        Me.m_CmdUpPeriods.Text = "Update"
        Me.m_CmdUpPeriods.UseVisualStyleBackColor = True
        '
        'm_CheckBoxLastYear
        '
        Me.m_CheckBoxLastYear.AutoSize = True
        Me.m_CheckBoxLastYear.Location = New System.Drawing.Point(9, 46)
        Me.m_CheckBoxLastYear.Name = "m_CheckBoxLastYear"
        Me.m_CheckBoxLastYear.Size = New System.Drawing.Size(182, 17)
        Me.m_CheckBoxLastYear.TabIndex = 255
        Me.m_CheckBoxLastYear.TabStop = False
        Me.m_CheckBoxLastYear.Text = "Update Curt (0), Last (1), Prev (2)"
        Me.m_CheckBoxLastYear.ThreeState = True
        Me.m_CheckBoxLastYear.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(7, 45)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(140, 13)
        Me.Label9.TabIndex = 254
        Me.Label9.Text = "Period - Set Day to the 1st..."
        '
        'm_To_DateTimePicker
        '
        Me.m_To_DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.m_To_DateTimePicker.Location = New System.Drawing.Point(7, 21)
        Me.m_To_DateTimePicker.Name = "m_To_DateTimePicker"
        Me.m_To_DateTimePicker.Size = New System.Drawing.Size(106, 20)
        Me.m_To_DateTimePicker.TabIndex = 253
        Me.m_To_DateTimePicker.TabStop = False
        '
        'OrdersDataSet
        '
        Me.OrdersDataSet.DataSetName = "OrdersDataSet"
        Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DetailsBindingSource
        '
        Me.DetailsBindingSource.DataMember = "Details"
        Me.DetailsBindingSource.DataSource = Me.OrdersDataSet
        '
        'DetailsTableAdapter
        '
        Me.DetailsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerOrd
        '
        Me.TableAdapterManagerOrd.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerOrd.CalendarTableAdapter = Nothing
        Me.TableAdapterManagerOrd.CardTranTableAdapter = Nothing
        Me.TableAdapterManagerOrd.DetailKitTableAdapter = Me.DetailKitTableAdapter
        Me.TableAdapterManagerOrd.DetailsTableAdapter = Me.DetailsTableAdapter
        Me.TableAdapterManagerOrd.DistributionTableAdapter = Nothing
        Me.TableAdapterManagerOrd.InvoiceTableAdapter = Nothing
        Me.TableAdapterManagerOrd.LostSalesTableAdapter = Nothing
        Me.TableAdapterManagerOrd.MasterTableAdapter = Nothing
        Me.TableAdapterManagerOrd.PaymentTableAdapter = Nothing
        Me.TableAdapterManagerOrd.PrintBatchTableAdapter = Nothing
        Me.TableAdapterManagerOrd.PrintQueueTableAdapter = Nothing
        Me.TableAdapterManagerOrd.TempDistributionTableAdapter = Nothing
        Me.TableAdapterManagerOrd.TempPaymentTableAdapter = Nothing
        Me.TableAdapterManagerOrd.UpdateOrder = EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManagerOrd.WDOmasterTableAdapter = Nothing
        '
        'DetailKitBindingSource
        '
        Me.DetailKitBindingSource.DataMember = "DetailKit"
        Me.DetailKitBindingSource.DataSource = Me.OrdersDataSet
        '
        'DetailKitTableAdapter
        '
        Me.DetailKitTableAdapter.ClearBeforeFill = True
        '
        'AdInventory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1084, 706)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.m_FilterWhat)
        Me.Controls.Add(Me.m_RadioVndToCat)
        Me.Controls.Add(Me.C_vendnoTextBox)
        Me.Controls.Add(Me.m_RemoveReturnKeyVend)
        Me.Controls.Add(Me.m_TotUpdTextBox)
        Me.Controls.Add(Me.C_descripTextBox)
        Me.Controls.Add(Me.m_RemoveReturnKey)
        Me.Controls.Add(Me.m_RadioReplaceLoc)
        Me.Controls.Add(Me.m_RadioResetLoc)
        Me.Controls.Add(Me.m_RadioVendColor)
        Me.Controls.Add(Me.m_RadioUndoMetal)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.m_BldMetalImage)
        Me.Controls.Add(Me.CmdBuildWidth)
        Me.Controls.Add(Me.CmdDelGone)
        Me.Controls.Add(Me.m_RadioDisContinueCat)
        Me.Controls.Add(Me.m_RadioDisContinue)
        Me.Controls.Add(Me.m_RadioCatUOM3)
        Me.Controls.Add(Me.m_RadioCatUOM2)
        Me.Controls.Add(Me.m_RadioUOM3)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.m_RadioLoc)
        Me.Controls.Add(Me.m_RadioZeroOutChkCost)
        Me.Controls.Add(Me.m_RadioVendNo)
        Me.Controls.Add(Me.m_RadioCatalog)
        Me.Controls.Add(Me.m_RadioUOM2)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.m_CmdDelete)
        Me.Controls.Add(Me.m_RadioZeroPrice)
        Me.Controls.Add(Me.m_RadioZeroOut)
        Me.Controls.Add(Label23)
        Me.Controls.Add(Me.m_RadioOnHand)
        Me.Controls.Add(Me.m_AddNewWarehouse)
        Me.Controls.Add(Me.m_CmdUpdate)
        Me.Controls.Add(Me.m_RadioUOM)
        Me.Controls.Add(Label20)
        Me.Controls.Add(Me.m_TextReplace)
        Me.Controls.Add(Label21)
        Me.Controls.Add(Me.m_TextFind)
        Me.Controls.Add(Me.m_FilterAdjust)
        Me.Controls.Add(Me.m_FilterKit)
        Me.Controls.Add(Me.m_WarehouseCheckBox)
        Me.Controls.Add(Me.m_TypeIDFilterCustNo)
        Me.Controls.Add(Label15)
        Me.Controls.Add(Label37)
        Me.Controls.Add(Me.m_TypeIDFilter)
        Me.Controls.Add(Me.BaseBindingNavigator)
        Me.Controls.Add(Me.FormHeader)
        Me.Controls.Add(Label18)
        Me.Controls.Add(Me.C_warehouseTextBox)
        Me.Controls.Add(Me.AdjustDataGridView)
        Me.Controls.Add(Label16)
        Me.Controls.Add(Me.C_itemnoTextBox)
        Me.Controls.Add(Label17)
        Me.Controls.Add(Me.C_keyidTextBox)
        Me.Controls.Add(Me.BomKitDataGridView)
        Me.Controls.Add(Me.InventoryDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1100, 745)
        Me.MinimumSize = New System.Drawing.Size(1100, 745)
        Me.Name = "AdInventory"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Admin Editer"
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdjustDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdjustBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BomKitDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BomKitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaseBindingNavigator.ResumeLayout(False)
        Me.BaseBindingNavigator.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailKitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents DataGridViewTextBoxColumn213 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn214 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn215 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn216 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn217 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn218 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn219 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn220 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn221 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_keyidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn211 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn182 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn181 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn183 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn184 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn185 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn186 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn187 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn188 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn189 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn190 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn191 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn192 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn193 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn194 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn195 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn196 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn197 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn198 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn199 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn200 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn201 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn202 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn203 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn204 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn205 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn206 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn207 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn208 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn209 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn24 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn25 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn210 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn212 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn23 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_costshp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn15 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn16 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn17 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn18 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn19 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn79 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn80 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn81 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn82 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn83 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn84 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn85 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn86 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn87 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn88 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn89 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn90 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn91 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn92 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn93 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn94 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn95 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn96 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn97 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn98 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn99 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn100 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn101 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn102 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn103 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn104 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn105 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn106 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn107 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn108 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn109 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn110 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn111 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn112 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn113 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn114 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn115 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn116 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn117 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn118 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn119 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn120 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn121 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn122 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn123 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn124 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn125 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn126 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn127 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn128 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn129 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn130 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn131 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn132 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn133 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn134 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn135 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn136 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn137 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn138 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn139 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn140 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_prevq01 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_prevq02 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_prevq03 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_prevq04 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_prevq05 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_prevq06 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_prevq07 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_prevq08 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_prevq09 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_prevq10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_prevq11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_prevq12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn141 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn142 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn143 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn144 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn145 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn146 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn147 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn148 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn149 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn150 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn151 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn20 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn152 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn21 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn153 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn154 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn22 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn155 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn156 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn157 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn158 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn159 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn160 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn161 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn162 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn163 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn164 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn165 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn166 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn167 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn168 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn169 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn170 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdjustTableAdapter As EvmeRel.InventoryDataSetTableAdapters.AdjustTableAdapter
    Friend WithEvents BomKitTableAdapter As EvmeRel.InventoryDataSetTableAdapters.BomKitTableAdapter
    Friend WithEvents m_CmdUpdate As System.Windows.Forms.Button
    Friend WithEvents m_CmdDelete As System.Windows.Forms.Button
    Friend WithEvents CmdDelGone As System.Windows.Forms.Button
    Friend WithEvents CmdBuildWidth As System.Windows.Forms.Button
End Class
