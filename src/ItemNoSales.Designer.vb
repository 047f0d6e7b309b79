<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ItemNoSales
    Inherits System.Windows.Forms.Form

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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label19 As System.Windows.Forms.Label
        Dim Label179 As System.Windows.Forms.Label
        Dim Label38 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label39 As System.Windows.Forms.Label
        Dim Label45 As System.Windows.Forms.Label
        Dim Label42 As System.Windows.Forms.Label
        Dim Label43 As System.Windows.Forms.Label
        Dim Label121 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ItemNoSales))
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryDataSet = New InventoryDataSet()
        Me.InventoryTableAdapter = New InventoryDataSetTableAdapters.InventoryTableAdapter()
        Me.TableAdapterManagerInvt = New InventoryDataSetTableAdapters.TableAdapterManager()
        Me.C_itemnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_descripTextBox = New System.Windows.Forms.TextBox()
        Me.C_last12TextBox = New System.Windows.Forms.TextBox()
        Me.C_last11TextBox = New System.Windows.Forms.TextBox()
        Me.C_last10TextBox = New System.Windows.Forms.TextBox()
        Me.C_last09TextBox = New System.Windows.Forms.TextBox()
        Me.C_last08TextBox = New System.Windows.Forms.TextBox()
        Me.C_last07TextBox = New System.Windows.Forms.TextBox()
        Me.C_last06TextBox = New System.Windows.Forms.TextBox()
        Me.C_last05TextBox = New System.Windows.Forms.TextBox()
        Me.C_last04TextBox = New System.Windows.Forms.TextBox()
        Me.C_last03TextBox = New System.Windows.Forms.TextBox()
        Me.C_last02TextBox = New System.Windows.Forms.TextBox()
        Me.C_last01TextBox = New System.Windows.Forms.TextBox()
        Me.vp_LastTotalTextBox = New System.Windows.Forms.TextBox()
        Me.vp_CurtTotalTextBox = New System.Windows.Forms.TextBox()
        Me.C_curt12TextBox = New System.Windows.Forms.TextBox()
        Me.C_curt11TextBox = New System.Windows.Forms.TextBox()
        Me.C_curt10TextBox = New System.Windows.Forms.TextBox()
        Me.C_curt08TextBox = New System.Windows.Forms.TextBox()
        Me.C_curt07TextBox = New System.Windows.Forms.TextBox()
        Me.C_curt06TextBox = New System.Windows.Forms.TextBox()
        Me.C_curt05TextBox = New System.Windows.Forms.TextBox()
        Me.C_curt04TextBox = New System.Windows.Forms.TextBox()
        Me.C_curt03TextBox = New System.Windows.Forms.TextBox()
        Me.C_curt02TextBox = New System.Windows.Forms.TextBox()
        Me.C_curt09TextBox = New System.Windows.Forms.TextBox()
        Me.C_curt01TextBox = New System.Windows.Forms.TextBox()
        Me.C_prev12TextBox = New System.Windows.Forms.TextBox()
        Me.C_prev11TextBox = New System.Windows.Forms.TextBox()
        Me.C_prev10TextBox = New System.Windows.Forms.TextBox()
        Me.C_prev09TextBox = New System.Windows.Forms.TextBox()
        Me.C_prev08TextBox = New System.Windows.Forms.TextBox()
        Me.C_prev07TextBox = New System.Windows.Forms.TextBox()
        Me.C_prev06TextBox = New System.Windows.Forms.TextBox()
        Me.C_prev05TextBox = New System.Windows.Forms.TextBox()
        Me.C_prev04TextBox = New System.Windows.Forms.TextBox()
        Me.C_prev03TextBox = New System.Windows.Forms.TextBox()
        Me.C_prev02TextBox = New System.Windows.Forms.TextBox()
        Me.C_prev01TextBox = New System.Windows.Forms.TextBox()
        Me.vp_PrevTotalTextBox = New System.Windows.Forms.TextBox()
        Me.vp_LastQTotalTextBox = New System.Windows.Forms.TextBox()
        Me.vp_CurtQTotalTextBox = New System.Windows.Forms.TextBox()
        Me.C_lastq12TextBox = New System.Windows.Forms.TextBox()
        Me.C_lastq11TextBox = New System.Windows.Forms.TextBox()
        Me.C_lastq10TextBox = New System.Windows.Forms.TextBox()
        Me.C_lastq09TextBox = New System.Windows.Forms.TextBox()
        Me.C_lastq08TextBox = New System.Windows.Forms.TextBox()
        Me.C_lastq07TextBox = New System.Windows.Forms.TextBox()
        Me.C_lastq06TextBox = New System.Windows.Forms.TextBox()
        Me.C_lastq05TextBox = New System.Windows.Forms.TextBox()
        Me.C_lastq04TextBox = New System.Windows.Forms.TextBox()
        Me.C_lastq03TextBox = New System.Windows.Forms.TextBox()
        Me.C_lastq02TextBox = New System.Windows.Forms.TextBox()
        Me.C_lastq01TextBox = New System.Windows.Forms.TextBox()
        Me.C_curtq12TextBox = New System.Windows.Forms.TextBox()
        Me.C_curtq11TextBox = New System.Windows.Forms.TextBox()
        Me.C_curtq10TextBox = New System.Windows.Forms.TextBox()
        Me.C_curtq08TextBox = New System.Windows.Forms.TextBox()
        Me.C_curtq07TextBox = New System.Windows.Forms.TextBox()
        Me.C_curtq06TextBox = New System.Windows.Forms.TextBox()
        Me.C_curtq05TextBox = New System.Windows.Forms.TextBox()
        Me.C_curtq04TextBox = New System.Windows.Forms.TextBox()
        Me.C_curtq03TextBox = New System.Windows.Forms.TextBox()
        Me.C_curtq02TextBox = New System.Windows.Forms.TextBox()
        Me.C_curtq09TextBox = New System.Windows.Forms.TextBox()
        Me.C_curtq01TextBox = New System.Windows.Forms.TextBox()
        Label19 = New System.Windows.Forms.Label()
        Label179 = New System.Windows.Forms.Label()
        Label38 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label39 = New System.Windows.Forms.Label()
        Label45 = New System.Windows.Forms.Label()
        Label42 = New System.Windows.Forms.Label()
        Label43 = New System.Windows.Forms.Label()
        Label121 = New System.Windows.Forms.Label()
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label19
        '
        Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label19.Location = New System.Drawing.Point(28, 31)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(685, 4)
        Label19.TabIndex = 269
        '
        'Label179
        '
        Label179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label179.Location = New System.Drawing.Point(37, 390)
        Label179.Name = "Label179"
        Label179.Size = New System.Drawing.Size(675, 2)
        Label179.TabIndex = 327
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label38.Location = New System.Drawing.Point(230, 69)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(67, 15)
        Label38.TabIndex = 312
        Label38.Text = "Last Year"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(71, 69)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(136, 15)
        Label1.TabIndex = 311
        Label1.Text = "Sales - Current Year"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label18.Location = New System.Drawing.Point(38, 397)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(39, 15)
        Label18.TabIndex = 310
        Label18.Text = "Total"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label13.Location = New System.Drawing.Point(38, 365)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(65, 15)
        Label13.TabIndex = 309
        Label13.Text = "December"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.Location = New System.Drawing.Point(38, 340)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(64, 15)
        Label14.TabIndex = 308
        Label14.Text = "November"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label15.Location = New System.Drawing.Point(38, 315)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(50, 15)
        Label15.TabIndex = 307
        Label15.Text = "October"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label16.Location = New System.Drawing.Point(38, 290)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(68, 15)
        Label16.TabIndex = 306
        Label16.Text = "September"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label17.Location = New System.Drawing.Point(38, 265)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(44, 15)
        Label17.TabIndex = 305
        Label17.Text = "August"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.Location = New System.Drawing.Point(38, 240)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(28, 15)
        Label12.TabIndex = 304
        Label12.Text = "July"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.Location = New System.Drawing.Point(38, 215)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(34, 15)
        Label11.TabIndex = 303
        Label11.Text = "June"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.Location = New System.Drawing.Point(38, 190)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(30, 15)
        Label10.TabIndex = 302
        Label10.Text = "May"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.Location = New System.Drawing.Point(38, 165)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(31, 15)
        Label9.TabIndex = 301
        Label9.Text = "April"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.Location = New System.Drawing.Point(38, 140)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(42, 15)
        Label8.TabIndex = 300
        Label8.Text = "March"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.Location = New System.Drawing.Point(38, 115)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(55, 15)
        Label7.TabIndex = 299
        Label7.Text = "February"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.Location = New System.Drawing.Point(38, 90)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(50, 15)
        Label6.TabIndex = 298
        Label6.Text = "January"
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label39.Location = New System.Drawing.Point(332, 71)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(95, 15)
        Label39.TabIndex = 328
        Label39.Text = "Previous Year"
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label45.Location = New System.Drawing.Point(532, 50)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(106, 15)
        Label45.TabIndex = 370
        Label45.Text = "Quantity Values"
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label42.Location = New System.Drawing.Point(609, 71)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(67, 15)
        Label42.TabIndex = 367
        Label42.Text = "Last Year"
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label43.Location = New System.Drawing.Point(476, 70)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(87, 15)
        Label43.TabIndex = 366
        Label43.Text = "Current Year"
        '
        'Label121
        '
        Label121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label121.Location = New System.Drawing.Point(449, 34)
        Label121.Name = "Label121"
        Label121.Size = New System.Drawing.Size(2, 400)
        Label121.TabIndex = 371
        '
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(24, 8)
        Me.FormHeader.Name = "FormHeader"
        Me.FormHeader.Size = New System.Drawing.Size(118, 16)
        Me.FormHeader.TabIndex = 31
        Me.FormHeader.Text = "Template Setup"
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
        'InventoryTableAdapter
        '
        Me.InventoryTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerInvt
        '
        Me.TableAdapterManagerInvt.AdjustTableAdapter = Nothing
        Me.TableAdapterManagerInvt.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerInvt.BomKitTableAdapter = Nothing
        Me.TableAdapterManagerInvt.DetailsTableAdapter = Nothing
        Me.TableAdapterManagerInvt.GlobalPriceTableAdapter = Nothing
        Me.TableAdapterManagerInvt.InventoryTableAdapter = Me.InventoryTableAdapter
        Me.TableAdapterManagerInvt.MasterTableAdapter = Nothing
        Me.TableAdapterManagerInvt.poShipToTableAdapter = Nothing
        Me.TableAdapterManagerInvt.SubInvtListTableAdapter = Nothing
        Me.TableAdapterManagerInvt.UpdateOrder = InventoryDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManagerInvt.VendorTableAdapter = Nothing
        '
        'C_itemnoTextBox
        '
        Me.C_itemnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_itemno", True))
        Me.C_itemnoTextBox.Location = New System.Drawing.Point(560, 5)
        Me.C_itemnoTextBox.Name = "C_itemnoTextBox"
        Me.C_itemnoTextBox.ReadOnly = True
        Me.C_itemnoTextBox.Size = New System.Drawing.Size(20, 21)
        Me.C_itemnoTextBox.TabIndex = 270
        Me.C_itemnoTextBox.TabStop = False
        '
        'C_descripTextBox
        '
        Me.C_descripTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_descrip", True))
        Me.C_descripTextBox.Location = New System.Drawing.Point(583, 4)
        Me.C_descripTextBox.Name = "C_descripTextBox"
        Me.C_descripTextBox.ReadOnly = True
        Me.C_descripTextBox.Size = New System.Drawing.Size(20, 21)
        Me.C_descripTextBox.TabIndex = 271
        Me.C_descripTextBox.TabStop = False
        '
        'C_last12TextBox
        '
        Me.C_last12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_last12", True))
        Me.C_last12TextBox.Location = New System.Drawing.Point(215, 363)
        Me.C_last12TextBox.MaxLength = 20
        Me.C_last12TextBox.Name = "C_last12TextBox"
        Me.C_last12TextBox.ReadOnly = True
        Me.C_last12TextBox.Size = New System.Drawing.Size(100, 21)
        Me.C_last12TextBox.TabIndex = 293
        Me.C_last12TextBox.TabStop = False
        Me.C_last12TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_last11TextBox
        '
        Me.C_last11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_last11", True))
        Me.C_last11TextBox.Location = New System.Drawing.Point(215, 338)
        Me.C_last11TextBox.MaxLength = 20
        Me.C_last11TextBox.Name = "C_last11TextBox"
        Me.C_last11TextBox.ReadOnly = True
        Me.C_last11TextBox.Size = New System.Drawing.Size(100, 21)
        Me.C_last11TextBox.TabIndex = 292
        Me.C_last11TextBox.TabStop = False
        Me.C_last11TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_last10TextBox
        '
        Me.C_last10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_last10", True))
        Me.C_last10TextBox.Location = New System.Drawing.Point(215, 313)
        Me.C_last10TextBox.MaxLength = 20
        Me.C_last10TextBox.Name = "C_last10TextBox"
        Me.C_last10TextBox.ReadOnly = True
        Me.C_last10TextBox.Size = New System.Drawing.Size(100, 21)
        Me.C_last10TextBox.TabIndex = 297
        Me.C_last10TextBox.TabStop = False
        Me.C_last10TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_last09TextBox
        '
        Me.C_last09TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_last09", True))
        Me.C_last09TextBox.Location = New System.Drawing.Point(215, 288)
        Me.C_last09TextBox.MaxLength = 20
        Me.C_last09TextBox.Name = "C_last09TextBox"
        Me.C_last09TextBox.ReadOnly = True
        Me.C_last09TextBox.Size = New System.Drawing.Size(100, 21)
        Me.C_last09TextBox.TabIndex = 296
        Me.C_last09TextBox.TabStop = False
        Me.C_last09TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_last08TextBox
        '
        Me.C_last08TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_last08", True))
        Me.C_last08TextBox.Location = New System.Drawing.Point(215, 263)
        Me.C_last08TextBox.MaxLength = 20
        Me.C_last08TextBox.Name = "C_last08TextBox"
        Me.C_last08TextBox.ReadOnly = True
        Me.C_last08TextBox.Size = New System.Drawing.Size(100, 21)
        Me.C_last08TextBox.TabIndex = 295
        Me.C_last08TextBox.TabStop = False
        Me.C_last08TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_last07TextBox
        '
        Me.C_last07TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_last07", True))
        Me.C_last07TextBox.Location = New System.Drawing.Point(215, 238)
        Me.C_last07TextBox.MaxLength = 20
        Me.C_last07TextBox.Name = "C_last07TextBox"
        Me.C_last07TextBox.ReadOnly = True
        Me.C_last07TextBox.Size = New System.Drawing.Size(100, 21)
        Me.C_last07TextBox.TabIndex = 278
        Me.C_last07TextBox.TabStop = False
        Me.C_last07TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_last06TextBox
        '
        Me.C_last06TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_last06", True))
        Me.C_last06TextBox.Location = New System.Drawing.Point(215, 213)
        Me.C_last06TextBox.MaxLength = 20
        Me.C_last06TextBox.Name = "C_last06TextBox"
        Me.C_last06TextBox.ReadOnly = True
        Me.C_last06TextBox.Size = New System.Drawing.Size(100, 21)
        Me.C_last06TextBox.TabIndex = 277
        Me.C_last06TextBox.TabStop = False
        Me.C_last06TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_last05TextBox
        '
        Me.C_last05TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_last05", True))
        Me.C_last05TextBox.Location = New System.Drawing.Point(215, 188)
        Me.C_last05TextBox.MaxLength = 20
        Me.C_last05TextBox.Name = "C_last05TextBox"
        Me.C_last05TextBox.ReadOnly = True
        Me.C_last05TextBox.Size = New System.Drawing.Size(100, 21)
        Me.C_last05TextBox.TabIndex = 279
        Me.C_last05TextBox.TabStop = False
        Me.C_last05TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_last04TextBox
        '
        Me.C_last04TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_last04", True))
        Me.C_last04TextBox.Location = New System.Drawing.Point(215, 163)
        Me.C_last04TextBox.MaxLength = 20
        Me.C_last04TextBox.Name = "C_last04TextBox"
        Me.C_last04TextBox.ReadOnly = True
        Me.C_last04TextBox.Size = New System.Drawing.Size(100, 21)
        Me.C_last04TextBox.TabIndex = 281
        Me.C_last04TextBox.TabStop = False
        Me.C_last04TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_last03TextBox
        '
        Me.C_last03TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_last03", True))
        Me.C_last03TextBox.Location = New System.Drawing.Point(215, 138)
        Me.C_last03TextBox.MaxLength = 20
        Me.C_last03TextBox.Name = "C_last03TextBox"
        Me.C_last03TextBox.ReadOnly = True
        Me.C_last03TextBox.Size = New System.Drawing.Size(100, 21)
        Me.C_last03TextBox.TabIndex = 280
        Me.C_last03TextBox.TabStop = False
        Me.C_last03TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_last02TextBox
        '
        Me.C_last02TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_last02", True))
        Me.C_last02TextBox.Location = New System.Drawing.Point(215, 113)
        Me.C_last02TextBox.MaxLength = 20
        Me.C_last02TextBox.Name = "C_last02TextBox"
        Me.C_last02TextBox.ReadOnly = True
        Me.C_last02TextBox.Size = New System.Drawing.Size(100, 21)
        Me.C_last02TextBox.TabIndex = 273
        Me.C_last02TextBox.TabStop = False
        Me.C_last02TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_last01TextBox
        '
        Me.C_last01TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_last01", True))
        Me.C_last01TextBox.Location = New System.Drawing.Point(215, 88)
        Me.C_last01TextBox.MaxLength = 20
        Me.C_last01TextBox.Name = "C_last01TextBox"
        Me.C_last01TextBox.ReadOnly = True
        Me.C_last01TextBox.Size = New System.Drawing.Size(100, 21)
        Me.C_last01TextBox.TabIndex = 272
        Me.C_last01TextBox.TabStop = False
        Me.C_last01TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'vp_LastTotalTextBox
        '
        Me.vp_LastTotalTextBox.Location = New System.Drawing.Point(215, 397)
        Me.vp_LastTotalTextBox.MaxLength = 20
        Me.vp_LastTotalTextBox.Name = "vp_LastTotalTextBox"
        Me.vp_LastTotalTextBox.ReadOnly = True
        Me.vp_LastTotalTextBox.Size = New System.Drawing.Size(100, 21)
        Me.vp_LastTotalTextBox.TabIndex = 294
        Me.vp_LastTotalTextBox.TabStop = False
        Me.vp_LastTotalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'vp_CurtTotalTextBox
        '
        Me.vp_CurtTotalTextBox.Location = New System.Drawing.Point(110, 397)
        Me.vp_CurtTotalTextBox.MaxLength = 20
        Me.vp_CurtTotalTextBox.Name = "vp_CurtTotalTextBox"
        Me.vp_CurtTotalTextBox.ReadOnly = True
        Me.vp_CurtTotalTextBox.Size = New System.Drawing.Size(100, 21)
        Me.vp_CurtTotalTextBox.TabIndex = 276
        Me.vp_CurtTotalTextBox.TabStop = False
        Me.vp_CurtTotalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curt12TextBox
        '
        Me.C_curt12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curt12", True))
        Me.C_curt12TextBox.Location = New System.Drawing.Point(110, 363)
        Me.C_curt12TextBox.MaxLength = 20
        Me.C_curt12TextBox.Name = "C_curt12TextBox"
        Me.C_curt12TextBox.ReadOnly = True
        Me.C_curt12TextBox.Size = New System.Drawing.Size(100, 21)
        Me.C_curt12TextBox.TabIndex = 275
        Me.C_curt12TextBox.TabStop = False
        Me.C_curt12TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curt11TextBox
        '
        Me.C_curt11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curt11", True))
        Me.C_curt11TextBox.Location = New System.Drawing.Point(110, 338)
        Me.C_curt11TextBox.MaxLength = 20
        Me.C_curt11TextBox.Name = "C_curt11TextBox"
        Me.C_curt11TextBox.ReadOnly = True
        Me.C_curt11TextBox.Size = New System.Drawing.Size(100, 21)
        Me.C_curt11TextBox.TabIndex = 288
        Me.C_curt11TextBox.TabStop = False
        Me.C_curt11TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curt10TextBox
        '
        Me.C_curt10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curt10", True))
        Me.C_curt10TextBox.Location = New System.Drawing.Point(110, 313)
        Me.C_curt10TextBox.MaxLength = 20
        Me.C_curt10TextBox.Name = "C_curt10TextBox"
        Me.C_curt10TextBox.ReadOnly = True
        Me.C_curt10TextBox.Size = New System.Drawing.Size(100, 21)
        Me.C_curt10TextBox.TabIndex = 287
        Me.C_curt10TextBox.TabStop = False
        Me.C_curt10TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curt08TextBox
        '
        Me.C_curt08TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curt08", True))
        Me.C_curt08TextBox.Location = New System.Drawing.Point(110, 263)
        Me.C_curt08TextBox.MaxLength = 20
        Me.C_curt08TextBox.Name = "C_curt08TextBox"
        Me.C_curt08TextBox.ReadOnly = True
        Me.C_curt08TextBox.Size = New System.Drawing.Size(100, 21)
        Me.C_curt08TextBox.TabIndex = 289
        Me.C_curt08TextBox.TabStop = False
        Me.C_curt08TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curt07TextBox
        '
        Me.C_curt07TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curt07", True))
        Me.C_curt07TextBox.Location = New System.Drawing.Point(110, 238)
        Me.C_curt07TextBox.MaxLength = 20
        Me.C_curt07TextBox.Name = "C_curt07TextBox"
        Me.C_curt07TextBox.ReadOnly = True
        Me.C_curt07TextBox.Size = New System.Drawing.Size(100, 21)
        Me.C_curt07TextBox.TabIndex = 291
        Me.C_curt07TextBox.TabStop = False
        Me.C_curt07TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curt06TextBox
        '
        Me.C_curt06TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curt06", True))
        Me.C_curt06TextBox.Location = New System.Drawing.Point(110, 213)
        Me.C_curt06TextBox.MaxLength = 20
        Me.C_curt06TextBox.Name = "C_curt06TextBox"
        Me.C_curt06TextBox.ReadOnly = True
        Me.C_curt06TextBox.Size = New System.Drawing.Size(100, 21)
        Me.C_curt06TextBox.TabIndex = 290
        Me.C_curt06TextBox.TabStop = False
        Me.C_curt06TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curt05TextBox
        '
        Me.C_curt05TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curt05", True))
        Me.C_curt05TextBox.Location = New System.Drawing.Point(110, 188)
        Me.C_curt05TextBox.MaxLength = 20
        Me.C_curt05TextBox.Name = "C_curt05TextBox"
        Me.C_curt05TextBox.ReadOnly = True
        Me.C_curt05TextBox.Size = New System.Drawing.Size(100, 21)
        Me.C_curt05TextBox.TabIndex = 283
        Me.C_curt05TextBox.TabStop = False
        Me.C_curt05TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curt04TextBox
        '
        Me.C_curt04TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curt04", True))
        Me.C_curt04TextBox.Location = New System.Drawing.Point(110, 163)
        Me.C_curt04TextBox.MaxLength = 20
        Me.C_curt04TextBox.Name = "C_curt04TextBox"
        Me.C_curt04TextBox.ReadOnly = True
        Me.C_curt04TextBox.Size = New System.Drawing.Size(100, 21)
        Me.C_curt04TextBox.TabIndex = 282
        Me.C_curt04TextBox.TabStop = False
        Me.C_curt04TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curt03TextBox
        '
        Me.C_curt03TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curt03", True))
        Me.C_curt03TextBox.Location = New System.Drawing.Point(110, 138)
        Me.C_curt03TextBox.MaxLength = 20
        Me.C_curt03TextBox.Name = "C_curt03TextBox"
        Me.C_curt03TextBox.ReadOnly = True
        Me.C_curt03TextBox.Size = New System.Drawing.Size(100, 21)
        Me.C_curt03TextBox.TabIndex = 284
        Me.C_curt03TextBox.TabStop = False
        Me.C_curt03TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curt02TextBox
        '
        Me.C_curt02TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curt02", True))
        Me.C_curt02TextBox.Location = New System.Drawing.Point(110, 113)
        Me.C_curt02TextBox.MaxLength = 20
        Me.C_curt02TextBox.Name = "C_curt02TextBox"
        Me.C_curt02TextBox.ReadOnly = True
        Me.C_curt02TextBox.Size = New System.Drawing.Size(100, 21)
        Me.C_curt02TextBox.TabIndex = 286
        Me.C_curt02TextBox.TabStop = False
        Me.C_curt02TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curt09TextBox
        '
        Me.C_curt09TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curt09", True))
        Me.C_curt09TextBox.Location = New System.Drawing.Point(110, 288)
        Me.C_curt09TextBox.MaxLength = 20
        Me.C_curt09TextBox.Name = "C_curt09TextBox"
        Me.C_curt09TextBox.ReadOnly = True
        Me.C_curt09TextBox.Size = New System.Drawing.Size(100, 21)
        Me.C_curt09TextBox.TabIndex = 285
        Me.C_curt09TextBox.TabStop = False
        Me.C_curt09TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curt01TextBox
        '
        Me.C_curt01TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curt01", True))
        Me.C_curt01TextBox.Location = New System.Drawing.Point(110, 88)
        Me.C_curt01TextBox.MaxLength = 20
        Me.C_curt01TextBox.Name = "C_curt01TextBox"
        Me.C_curt01TextBox.ReadOnly = True
        Me.C_curt01TextBox.Size = New System.Drawing.Size(100, 21)
        Me.C_curt01TextBox.TabIndex = 274
        Me.C_curt01TextBox.TabStop = False
        Me.C_curt01TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_prev12TextBox
        '
        Me.C_prev12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prev12", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_prev12TextBox.Location = New System.Drawing.Point(321, 364)
        Me.C_prev12TextBox.MaxLength = 20
        Me.C_prev12TextBox.Name = "C_prev12TextBox"
        Me.C_prev12TextBox.ReadOnly = True
        Me.C_prev12TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_prev12TextBox.TabIndex = 338
        Me.C_prev12TextBox.TabStop = False
        Me.C_prev12TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_prev11TextBox
        '
        Me.C_prev11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prev11", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_prev11TextBox.Location = New System.Drawing.Point(321, 338)
        Me.C_prev11TextBox.MaxLength = 20
        Me.C_prev11TextBox.Name = "C_prev11TextBox"
        Me.C_prev11TextBox.ReadOnly = True
        Me.C_prev11TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_prev11TextBox.TabIndex = 337
        Me.C_prev11TextBox.TabStop = False
        Me.C_prev11TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_prev10TextBox
        '
        Me.C_prev10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prev10", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_prev10TextBox.Location = New System.Drawing.Point(321, 313)
        Me.C_prev10TextBox.MaxLength = 20
        Me.C_prev10TextBox.Name = "C_prev10TextBox"
        Me.C_prev10TextBox.ReadOnly = True
        Me.C_prev10TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_prev10TextBox.TabIndex = 336
        Me.C_prev10TextBox.TabStop = False
        Me.C_prev10TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_prev09TextBox
        '
        Me.C_prev09TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prev09", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_prev09TextBox.Location = New System.Drawing.Point(321, 288)
        Me.C_prev09TextBox.MaxLength = 20
        Me.C_prev09TextBox.Name = "C_prev09TextBox"
        Me.C_prev09TextBox.ReadOnly = True
        Me.C_prev09TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_prev09TextBox.TabIndex = 341
        Me.C_prev09TextBox.TabStop = False
        Me.C_prev09TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_prev08TextBox
        '
        Me.C_prev08TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prev08", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_prev08TextBox.Location = New System.Drawing.Point(321, 263)
        Me.C_prev08TextBox.MaxLength = 20
        Me.C_prev08TextBox.Name = "C_prev08TextBox"
        Me.C_prev08TextBox.ReadOnly = True
        Me.C_prev08TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_prev08TextBox.TabIndex = 340
        Me.C_prev08TextBox.TabStop = False
        Me.C_prev08TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_prev07TextBox
        '
        Me.C_prev07TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prev07", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_prev07TextBox.Location = New System.Drawing.Point(321, 238)
        Me.C_prev07TextBox.MaxLength = 20
        Me.C_prev07TextBox.Name = "C_prev07TextBox"
        Me.C_prev07TextBox.ReadOnly = True
        Me.C_prev07TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_prev07TextBox.TabIndex = 339
        Me.C_prev07TextBox.TabStop = False
        Me.C_prev07TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_prev06TextBox
        '
        Me.C_prev06TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prev06", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_prev06TextBox.Location = New System.Drawing.Point(321, 212)
        Me.C_prev06TextBox.MaxLength = 20
        Me.C_prev06TextBox.Name = "C_prev06TextBox"
        Me.C_prev06TextBox.ReadOnly = True
        Me.C_prev06TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_prev06TextBox.TabIndex = 335
        Me.C_prev06TextBox.TabStop = False
        Me.C_prev06TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_prev05TextBox
        '
        Me.C_prev05TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prev05", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_prev05TextBox.Location = New System.Drawing.Point(321, 188)
        Me.C_prev05TextBox.MaxLength = 20
        Me.C_prev05TextBox.Name = "C_prev05TextBox"
        Me.C_prev05TextBox.ReadOnly = True
        Me.C_prev05TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_prev05TextBox.TabIndex = 331
        Me.C_prev05TextBox.TabStop = False
        Me.C_prev05TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_prev04TextBox
        '
        Me.C_prev04TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prev04", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_prev04TextBox.Location = New System.Drawing.Point(321, 163)
        Me.C_prev04TextBox.MaxLength = 20
        Me.C_prev04TextBox.Name = "C_prev04TextBox"
        Me.C_prev04TextBox.ReadOnly = True
        Me.C_prev04TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_prev04TextBox.TabIndex = 330
        Me.C_prev04TextBox.TabStop = False
        Me.C_prev04TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_prev03TextBox
        '
        Me.C_prev03TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prev03", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_prev03TextBox.Location = New System.Drawing.Point(321, 139)
        Me.C_prev03TextBox.MaxLength = 20
        Me.C_prev03TextBox.Name = "C_prev03TextBox"
        Me.C_prev03TextBox.ReadOnly = True
        Me.C_prev03TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_prev03TextBox.TabIndex = 329
        Me.C_prev03TextBox.TabStop = False
        Me.C_prev03TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_prev02TextBox
        '
        Me.C_prev02TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prev02", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_prev02TextBox.Location = New System.Drawing.Point(321, 115)
        Me.C_prev02TextBox.MaxLength = 20
        Me.C_prev02TextBox.Name = "C_prev02TextBox"
        Me.C_prev02TextBox.ReadOnly = True
        Me.C_prev02TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_prev02TextBox.TabIndex = 334
        Me.C_prev02TextBox.TabStop = False
        Me.C_prev02TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_prev01TextBox
        '
        Me.C_prev01TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_prev01", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_prev01TextBox.Location = New System.Drawing.Point(321, 89)
        Me.C_prev01TextBox.MaxLength = 20
        Me.C_prev01TextBox.Name = "C_prev01TextBox"
        Me.C_prev01TextBox.ReadOnly = True
        Me.C_prev01TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_prev01TextBox.TabIndex = 333
        Me.C_prev01TextBox.TabStop = False
        Me.C_prev01TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'vp_PrevTotalTextBox
        '
        Me.vp_PrevTotalTextBox.Location = New System.Drawing.Point(321, 398)
        Me.vp_PrevTotalTextBox.MaxLength = 20
        Me.vp_PrevTotalTextBox.Name = "vp_PrevTotalTextBox"
        Me.vp_PrevTotalTextBox.ReadOnly = True
        Me.vp_PrevTotalTextBox.Size = New System.Drawing.Size(116, 21)
        Me.vp_PrevTotalTextBox.TabIndex = 332
        Me.vp_PrevTotalTextBox.TabStop = False
        Me.vp_PrevTotalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'vp_LastQTotalTextBox
        '
        Me.vp_LastQTotalTextBox.Location = New System.Drawing.Point(591, 398)
        Me.vp_LastQTotalTextBox.MaxLength = 20
        Me.vp_LastQTotalTextBox.Name = "vp_LastQTotalTextBox"
        Me.vp_LastQTotalTextBox.ReadOnly = True
        Me.vp_LastQTotalTextBox.Size = New System.Drawing.Size(116, 21)
        Me.vp_LastQTotalTextBox.TabIndex = 369
        Me.vp_LastQTotalTextBox.TabStop = False
        Me.vp_LastQTotalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'vp_CurtQTotalTextBox
        '
        Me.vp_CurtQTotalTextBox.Location = New System.Drawing.Point(467, 398)
        Me.vp_CurtQTotalTextBox.MaxLength = 20
        Me.vp_CurtQTotalTextBox.Name = "vp_CurtQTotalTextBox"
        Me.vp_CurtQTotalTextBox.ReadOnly = True
        Me.vp_CurtQTotalTextBox.Size = New System.Drawing.Size(116, 21)
        Me.vp_CurtQTotalTextBox.TabIndex = 368
        Me.vp_CurtQTotalTextBox.TabStop = False
        Me.vp_CurtQTotalTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_lastq12TextBox
        '
        Me.C_lastq12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq12", True))
        Me.C_lastq12TextBox.Location = New System.Drawing.Point(591, 365)
        Me.C_lastq12TextBox.MaxLength = 20
        Me.C_lastq12TextBox.Name = "C_lastq12TextBox"
        Me.C_lastq12TextBox.ReadOnly = True
        Me.C_lastq12TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_lastq12TextBox.TabIndex = 361
        Me.C_lastq12TextBox.TabStop = False
        Me.C_lastq12TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_lastq11TextBox
        '
        Me.C_lastq11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq11", True))
        Me.C_lastq11TextBox.Location = New System.Drawing.Point(591, 339)
        Me.C_lastq11TextBox.MaxLength = 20
        Me.C_lastq11TextBox.Name = "C_lastq11TextBox"
        Me.C_lastq11TextBox.ReadOnly = True
        Me.C_lastq11TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_lastq11TextBox.TabIndex = 360
        Me.C_lastq11TextBox.TabStop = False
        Me.C_lastq11TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_lastq10TextBox
        '
        Me.C_lastq10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq10", True))
        Me.C_lastq10TextBox.Location = New System.Drawing.Point(591, 314)
        Me.C_lastq10TextBox.MaxLength = 20
        Me.C_lastq10TextBox.Name = "C_lastq10TextBox"
        Me.C_lastq10TextBox.ReadOnly = True
        Me.C_lastq10TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_lastq10TextBox.TabIndex = 365
        Me.C_lastq10TextBox.TabStop = False
        Me.C_lastq10TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_lastq09TextBox
        '
        Me.C_lastq09TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq09", True))
        Me.C_lastq09TextBox.Location = New System.Drawing.Point(591, 288)
        Me.C_lastq09TextBox.MaxLength = 20
        Me.C_lastq09TextBox.Name = "C_lastq09TextBox"
        Me.C_lastq09TextBox.ReadOnly = True
        Me.C_lastq09TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_lastq09TextBox.TabIndex = 364
        Me.C_lastq09TextBox.TabStop = False
        Me.C_lastq09TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_lastq08TextBox
        '
        Me.C_lastq08TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq08", True))
        Me.C_lastq08TextBox.Location = New System.Drawing.Point(591, 264)
        Me.C_lastq08TextBox.MaxLength = 20
        Me.C_lastq08TextBox.Name = "C_lastq08TextBox"
        Me.C_lastq08TextBox.ReadOnly = True
        Me.C_lastq08TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_lastq08TextBox.TabIndex = 363
        Me.C_lastq08TextBox.TabStop = False
        Me.C_lastq08TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_lastq07TextBox
        '
        Me.C_lastq07TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq07", True))
        Me.C_lastq07TextBox.Location = New System.Drawing.Point(591, 239)
        Me.C_lastq07TextBox.MaxLength = 20
        Me.C_lastq07TextBox.Name = "C_lastq07TextBox"
        Me.C_lastq07TextBox.ReadOnly = True
        Me.C_lastq07TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_lastq07TextBox.TabIndex = 359
        Me.C_lastq07TextBox.TabStop = False
        Me.C_lastq07TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_lastq06TextBox
        '
        Me.C_lastq06TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq06", True))
        Me.C_lastq06TextBox.Location = New System.Drawing.Point(591, 213)
        Me.C_lastq06TextBox.MaxLength = 20
        Me.C_lastq06TextBox.Name = "C_lastq06TextBox"
        Me.C_lastq06TextBox.ReadOnly = True
        Me.C_lastq06TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_lastq06TextBox.TabIndex = 346
        Me.C_lastq06TextBox.TabStop = False
        Me.C_lastq06TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_lastq05TextBox
        '
        Me.C_lastq05TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq05", True))
        Me.C_lastq05TextBox.Location = New System.Drawing.Point(591, 189)
        Me.C_lastq05TextBox.MaxLength = 20
        Me.C_lastq05TextBox.Name = "C_lastq05TextBox"
        Me.C_lastq05TextBox.ReadOnly = True
        Me.C_lastq05TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_lastq05TextBox.TabIndex = 345
        Me.C_lastq05TextBox.TabStop = False
        Me.C_lastq05TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_lastq04TextBox
        '
        Me.C_lastq04TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq04", True))
        Me.C_lastq04TextBox.Location = New System.Drawing.Point(591, 164)
        Me.C_lastq04TextBox.MaxLength = 20
        Me.C_lastq04TextBox.Name = "C_lastq04TextBox"
        Me.C_lastq04TextBox.ReadOnly = True
        Me.C_lastq04TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_lastq04TextBox.TabIndex = 348
        Me.C_lastq04TextBox.TabStop = False
        Me.C_lastq04TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_lastq03TextBox
        '
        Me.C_lastq03TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq03", True))
        Me.C_lastq03TextBox.Location = New System.Drawing.Point(591, 140)
        Me.C_lastq03TextBox.MaxLength = 20
        Me.C_lastq03TextBox.Name = "C_lastq03TextBox"
        Me.C_lastq03TextBox.ReadOnly = True
        Me.C_lastq03TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_lastq03TextBox.TabIndex = 347
        Me.C_lastq03TextBox.TabStop = False
        Me.C_lastq03TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_lastq02TextBox
        '
        Me.C_lastq02TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq02", True))
        Me.C_lastq02TextBox.Location = New System.Drawing.Point(591, 117)
        Me.C_lastq02TextBox.MaxLength = 20
        Me.C_lastq02TextBox.Name = "C_lastq02TextBox"
        Me.C_lastq02TextBox.ReadOnly = True
        Me.C_lastq02TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_lastq02TextBox.TabIndex = 344
        Me.C_lastq02TextBox.TabStop = False
        Me.C_lastq02TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_lastq01TextBox
        '
        Me.C_lastq01TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_lastq01", True))
        Me.C_lastq01TextBox.Location = New System.Drawing.Point(591, 90)
        Me.C_lastq01TextBox.MaxLength = 20
        Me.C_lastq01TextBox.Name = "C_lastq01TextBox"
        Me.C_lastq01TextBox.ReadOnly = True
        Me.C_lastq01TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_lastq01TextBox.TabIndex = 342
        Me.C_lastq01TextBox.TabStop = False
        Me.C_lastq01TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curtq12TextBox
        '
        Me.C_curtq12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq12", True))
        Me.C_curtq12TextBox.Location = New System.Drawing.Point(467, 365)
        Me.C_curtq12TextBox.MaxLength = 20
        Me.C_curtq12TextBox.Name = "C_curtq12TextBox"
        Me.C_curtq12TextBox.ReadOnly = True
        Me.C_curtq12TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_curtq12TextBox.TabIndex = 349
        Me.C_curtq12TextBox.TabStop = False
        Me.C_curtq12TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curtq11TextBox
        '
        Me.C_curtq11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq11", True))
        Me.C_curtq11TextBox.Location = New System.Drawing.Point(467, 339)
        Me.C_curtq11TextBox.MaxLength = 20
        Me.C_curtq11TextBox.Name = "C_curtq11TextBox"
        Me.C_curtq11TextBox.ReadOnly = True
        Me.C_curtq11TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_curtq11TextBox.TabIndex = 356
        Me.C_curtq11TextBox.TabStop = False
        Me.C_curtq11TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curtq10TextBox
        '
        Me.C_curtq10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq10", True))
        Me.C_curtq10TextBox.Location = New System.Drawing.Point(467, 314)
        Me.C_curtq10TextBox.MaxLength = 20
        Me.C_curtq10TextBox.Name = "C_curtq10TextBox"
        Me.C_curtq10TextBox.ReadOnly = True
        Me.C_curtq10TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_curtq10TextBox.TabIndex = 355
        Me.C_curtq10TextBox.TabStop = False
        Me.C_curtq10TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curtq08TextBox
        '
        Me.C_curtq08TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq08", True))
        Me.C_curtq08TextBox.Location = New System.Drawing.Point(467, 264)
        Me.C_curtq08TextBox.MaxLength = 20
        Me.C_curtq08TextBox.Name = "C_curtq08TextBox"
        Me.C_curtq08TextBox.ReadOnly = True
        Me.C_curtq08TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_curtq08TextBox.TabIndex = 358
        Me.C_curtq08TextBox.TabStop = False
        Me.C_curtq08TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curtq07TextBox
        '
        Me.C_curtq07TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq07", True))
        Me.C_curtq07TextBox.Location = New System.Drawing.Point(467, 239)
        Me.C_curtq07TextBox.MaxLength = 20
        Me.C_curtq07TextBox.Name = "C_curtq07TextBox"
        Me.C_curtq07TextBox.ReadOnly = True
        Me.C_curtq07TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_curtq07TextBox.TabIndex = 357
        Me.C_curtq07TextBox.TabStop = False
        Me.C_curtq07TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curtq06TextBox
        '
        Me.C_curtq06TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq06", True))
        Me.C_curtq06TextBox.Location = New System.Drawing.Point(467, 213)
        Me.C_curtq06TextBox.MaxLength = 20
        Me.C_curtq06TextBox.Name = "C_curtq06TextBox"
        Me.C_curtq06TextBox.ReadOnly = True
        Me.C_curtq06TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_curtq06TextBox.TabIndex = 354
        Me.C_curtq06TextBox.TabStop = False
        Me.C_curtq06TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curtq05TextBox
        '
        Me.C_curtq05TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq05", True))
        Me.C_curtq05TextBox.Location = New System.Drawing.Point(467, 189)
        Me.C_curtq05TextBox.MaxLength = 20
        Me.C_curtq05TextBox.Name = "C_curtq05TextBox"
        Me.C_curtq05TextBox.ReadOnly = True
        Me.C_curtq05TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_curtq05TextBox.TabIndex = 351
        Me.C_curtq05TextBox.TabStop = False
        Me.C_curtq05TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curtq04TextBox
        '
        Me.C_curtq04TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq04", True))
        Me.C_curtq04TextBox.Location = New System.Drawing.Point(467, 164)
        Me.C_curtq04TextBox.MaxLength = 20
        Me.C_curtq04TextBox.Name = "C_curtq04TextBox"
        Me.C_curtq04TextBox.ReadOnly = True
        Me.C_curtq04TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_curtq04TextBox.TabIndex = 350
        Me.C_curtq04TextBox.TabStop = False
        Me.C_curtq04TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curtq03TextBox
        '
        Me.C_curtq03TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq03", True))
        Me.C_curtq03TextBox.Location = New System.Drawing.Point(467, 140)
        Me.C_curtq03TextBox.MaxLength = 20
        Me.C_curtq03TextBox.Name = "C_curtq03TextBox"
        Me.C_curtq03TextBox.ReadOnly = True
        Me.C_curtq03TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_curtq03TextBox.TabIndex = 353
        Me.C_curtq03TextBox.TabStop = False
        Me.C_curtq03TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curtq02TextBox
        '
        Me.C_curtq02TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq02", True))
        Me.C_curtq02TextBox.Location = New System.Drawing.Point(467, 117)
        Me.C_curtq02TextBox.MaxLength = 20
        Me.C_curtq02TextBox.Name = "C_curtq02TextBox"
        Me.C_curtq02TextBox.ReadOnly = True
        Me.C_curtq02TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_curtq02TextBox.TabIndex = 352
        Me.C_curtq02TextBox.TabStop = False
        Me.C_curtq02TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curtq09TextBox
        '
        Me.C_curtq09TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq09", True))
        Me.C_curtq09TextBox.Location = New System.Drawing.Point(467, 289)
        Me.C_curtq09TextBox.MaxLength = 20
        Me.C_curtq09TextBox.Name = "C_curtq09TextBox"
        Me.C_curtq09TextBox.ReadOnly = True
        Me.C_curtq09TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_curtq09TextBox.TabIndex = 343
        Me.C_curtq09TextBox.TabStop = False
        Me.C_curtq09TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'C_curtq01TextBox
        '
        Me.C_curtq01TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InventoryBindingSource, "c_curtq01", True))
        Me.C_curtq01TextBox.Location = New System.Drawing.Point(467, 89)
        Me.C_curtq01TextBox.MaxLength = 20
        Me.C_curtq01TextBox.Name = "C_curtq01TextBox"
        Me.C_curtq01TextBox.ReadOnly = True
        Me.C_curtq01TextBox.Size = New System.Drawing.Size(116, 21)
        Me.C_curtq01TextBox.TabIndex = 362
        Me.C_curtq01TextBox.TabStop = False
        Me.C_curtq01TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ItemNoSales
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(734, 464)
        Me.Controls.Add(Label121)
        Me.Controls.Add(Label45)
        Me.Controls.Add(Me.vp_LastQTotalTextBox)
        Me.Controls.Add(Me.vp_CurtQTotalTextBox)
        Me.Controls.Add(Me.C_lastq12TextBox)
        Me.Controls.Add(Me.C_lastq11TextBox)
        Me.Controls.Add(Me.C_lastq10TextBox)
        Me.Controls.Add(Me.C_lastq09TextBox)
        Me.Controls.Add(Me.C_lastq08TextBox)
        Me.Controls.Add(Me.C_lastq07TextBox)
        Me.Controls.Add(Me.C_lastq06TextBox)
        Me.Controls.Add(Me.C_lastq05TextBox)
        Me.Controls.Add(Me.C_lastq04TextBox)
        Me.Controls.Add(Me.C_lastq03TextBox)
        Me.Controls.Add(Me.C_lastq02TextBox)
        Me.Controls.Add(Me.C_lastq01TextBox)
        Me.Controls.Add(Label42)
        Me.Controls.Add(Me.C_curtq12TextBox)
        Me.Controls.Add(Me.C_curtq11TextBox)
        Me.Controls.Add(Me.C_curtq10TextBox)
        Me.Controls.Add(Me.C_curtq08TextBox)
        Me.Controls.Add(Me.C_curtq07TextBox)
        Me.Controls.Add(Me.C_curtq06TextBox)
        Me.Controls.Add(Me.C_curtq05TextBox)
        Me.Controls.Add(Me.C_curtq04TextBox)
        Me.Controls.Add(Me.C_curtq03TextBox)
        Me.Controls.Add(Me.C_curtq02TextBox)
        Me.Controls.Add(Label43)
        Me.Controls.Add(Me.C_curtq09TextBox)
        Me.Controls.Add(Me.C_curtq01TextBox)
        Me.Controls.Add(Me.C_prev12TextBox)
        Me.Controls.Add(Me.C_prev11TextBox)
        Me.Controls.Add(Me.C_prev10TextBox)
        Me.Controls.Add(Me.C_prev09TextBox)
        Me.Controls.Add(Me.C_prev08TextBox)
        Me.Controls.Add(Me.C_prev07TextBox)
        Me.Controls.Add(Me.C_prev06TextBox)
        Me.Controls.Add(Me.C_prev05TextBox)
        Me.Controls.Add(Me.C_prev04TextBox)
        Me.Controls.Add(Me.C_prev03TextBox)
        Me.Controls.Add(Me.C_prev02TextBox)
        Me.Controls.Add(Me.C_prev01TextBox)
        Me.Controls.Add(Me.vp_PrevTotalTextBox)
        Me.Controls.Add(Label39)
        Me.Controls.Add(Label179)
        Me.Controls.Add(Me.C_last12TextBox)
        Me.Controls.Add(Me.C_last11TextBox)
        Me.Controls.Add(Me.C_last10TextBox)
        Me.Controls.Add(Me.C_last09TextBox)
        Me.Controls.Add(Me.C_last08TextBox)
        Me.Controls.Add(Me.C_last07TextBox)
        Me.Controls.Add(Me.C_last06TextBox)
        Me.Controls.Add(Me.C_last05TextBox)
        Me.Controls.Add(Me.C_last04TextBox)
        Me.Controls.Add(Me.C_last03TextBox)
        Me.Controls.Add(Me.C_last02TextBox)
        Me.Controls.Add(Me.C_last01TextBox)
        Me.Controls.Add(Me.vp_LastTotalTextBox)
        Me.Controls.Add(Label38)
        Me.Controls.Add(Me.vp_CurtTotalTextBox)
        Me.Controls.Add(Me.C_curt12TextBox)
        Me.Controls.Add(Me.C_curt11TextBox)
        Me.Controls.Add(Me.C_curt10TextBox)
        Me.Controls.Add(Me.C_curt08TextBox)
        Me.Controls.Add(Me.C_curt07TextBox)
        Me.Controls.Add(Me.C_curt06TextBox)
        Me.Controls.Add(Me.C_curt05TextBox)
        Me.Controls.Add(Me.C_curt04TextBox)
        Me.Controls.Add(Me.C_curt03TextBox)
        Me.Controls.Add(Me.C_curt02TextBox)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.C_curt09TextBox)
        Me.Controls.Add(Label18)
        Me.Controls.Add(Label13)
        Me.Controls.Add(Label14)
        Me.Controls.Add(Label15)
        Me.Controls.Add(Label16)
        Me.Controls.Add(Label17)
        Me.Controls.Add(Label12)
        Me.Controls.Add(Label11)
        Me.Controls.Add(Label10)
        Me.Controls.Add(Label9)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.C_curt01TextBox)
        Me.Controls.Add(Me.C_descripTextBox)
        Me.Controls.Add(Me.C_itemnoTextBox)
        Me.Controls.Add(Label19)
        Me.Controls.Add(Me.FormHeader)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(750, 500)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(750, 500)
        Me.Name = "ItemNoSales"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ItemNo Sales History"
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FormHeader As System.Windows.Forms.Label

    Friend WithEvents InventoryDataSet As InventoryDataSet
    Friend WithEvents InventoryBindingSource As BindingSource
    Friend WithEvents InventoryTableAdapter As InventoryDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents TableAdapterManagerInvt As InventoryDataSetTableAdapters.TableAdapterManager
    Friend WithEvents C_itemnoTextBox As TextBox
    Friend WithEvents C_descripTextBox As TextBox
    Friend WithEvents C_last12TextBox As TextBox
    Friend WithEvents C_last11TextBox As TextBox
    Friend WithEvents C_last10TextBox As TextBox
    Friend WithEvents C_last09TextBox As TextBox
    Friend WithEvents C_last08TextBox As TextBox
    Friend WithEvents C_last07TextBox As TextBox
    Friend WithEvents C_last06TextBox As TextBox
    Friend WithEvents C_last05TextBox As TextBox
    Friend WithEvents C_last04TextBox As TextBox
    Friend WithEvents C_last03TextBox As TextBox
    Friend WithEvents C_last02TextBox As TextBox
    Friend WithEvents C_last01TextBox As TextBox
    Friend WithEvents vp_LastTotalTextBox As TextBox
    Friend WithEvents vp_CurtTotalTextBox As TextBox
    Friend WithEvents C_curt12TextBox As TextBox
    Friend WithEvents C_curt11TextBox As TextBox
    Friend WithEvents C_curt10TextBox As TextBox
    Friend WithEvents C_curt08TextBox As TextBox
    Friend WithEvents C_curt07TextBox As TextBox
    Friend WithEvents C_curt06TextBox As TextBox
    Friend WithEvents C_curt05TextBox As TextBox
    Friend WithEvents C_curt04TextBox As TextBox
    Friend WithEvents C_curt03TextBox As TextBox
    Friend WithEvents C_curt02TextBox As TextBox
    Friend WithEvents C_curt09TextBox As TextBox
    Friend WithEvents C_curt01TextBox As TextBox
    Friend WithEvents C_prev12TextBox As TextBox
    Friend WithEvents C_prev11TextBox As TextBox
    Friend WithEvents C_prev10TextBox As TextBox
    Friend WithEvents C_prev09TextBox As TextBox
    Friend WithEvents C_prev08TextBox As TextBox
    Friend WithEvents C_prev07TextBox As TextBox
    Friend WithEvents C_prev06TextBox As TextBox
    Friend WithEvents C_prev05TextBox As TextBox
    Friend WithEvents C_prev04TextBox As TextBox
    Friend WithEvents C_prev03TextBox As TextBox
    Friend WithEvents C_prev02TextBox As TextBox
    Friend WithEvents C_prev01TextBox As TextBox
    Friend WithEvents vp_PrevTotalTextBox As TextBox
    Friend WithEvents vp_LastQTotalTextBox As TextBox
    Friend WithEvents vp_CurtQTotalTextBox As TextBox
    Friend WithEvents C_lastq12TextBox As TextBox
    Friend WithEvents C_lastq11TextBox As TextBox
    Friend WithEvents C_lastq10TextBox As TextBox
    Friend WithEvents C_lastq09TextBox As TextBox
    Friend WithEvents C_lastq08TextBox As TextBox
    Friend WithEvents C_lastq07TextBox As TextBox
    Friend WithEvents C_lastq06TextBox As TextBox
    Friend WithEvents C_lastq05TextBox As TextBox
    Friend WithEvents C_lastq04TextBox As TextBox
    Friend WithEvents C_lastq03TextBox As TextBox
    Friend WithEvents C_lastq02TextBox As TextBox
    Friend WithEvents C_lastq01TextBox As TextBox
    Friend WithEvents C_curtq12TextBox As TextBox
    Friend WithEvents C_curtq11TextBox As TextBox
    Friend WithEvents C_curtq10TextBox As TextBox
    Friend WithEvents C_curtq08TextBox As TextBox
    Friend WithEvents C_curtq07TextBox As TextBox
    Friend WithEvents C_curtq06TextBox As TextBox
    Friend WithEvents C_curtq05TextBox As TextBox
    Friend WithEvents C_curtq04TextBox As TextBox
    Friend WithEvents C_curtq03TextBox As TextBox
    Friend WithEvents C_curtq02TextBox As TextBox
    Friend WithEvents C_curtq09TextBox As TextBox
    Friend WithEvents C_curtq01TextBox As TextBox
End Class
