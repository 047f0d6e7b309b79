<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VendSales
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VendSales))
        Me.FormHeader = New System.Windows.Forms.Label()
        Me.InventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InventoryDataSet = New EvmeRel.InventoryDataSet()
        Me.InventoryTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.InventoryTableAdapter()
        Me.TableAdapterManagerInvt = New EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager()
        Me.VendorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VendorTableAdapter = New EvmeRel.InventoryDataSetTableAdapters.VendorTableAdapter()
        Me.C_vendnoTextBox = New System.Windows.Forms.TextBox()
        Me.C_companyTextBox = New System.Windows.Forms.TextBox()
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
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label19
        '
        Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label19.Location = New System.Drawing.Point(28, 31)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(550, 4)
        Label19.TabIndex = 269
        '
        'Label179
        '
        Label179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label179.Location = New System.Drawing.Point(37, 390)
        Label179.Name = "Label179"
        Label179.Size = New System.Drawing.Size(535, 2)
        Label179.TabIndex = 327
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label38.Location = New System.Drawing.Point(249, 64)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(67, 15)
        Label38.TabIndex = 312
        Label38.Text = "Last Year"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(71, 64)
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
        'FormHeader
        '
        Me.FormHeader.AutoSize = True
        Me.FormHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormHeader.Location = New System.Drawing.Point(24, 9)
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
        Me.TableAdapterManagerInvt.UpdateOrder = EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManagerInvt.VendorTableAdapter = Nothing
        '
        'VendorBindingSource
        '
        Me.VendorBindingSource.DataMember = "Vendor"
        Me.VendorBindingSource.DataSource = Me.InventoryDataSet
        '
        'VendorTableAdapter
        '
        Me.VendorTableAdapter.ClearBeforeFill = True
        '
        'C_vendnoTextBox
        '
        Me.C_vendnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_vendno", True))
        Me.C_vendnoTextBox.Location = New System.Drawing.Point(560, 38)
        Me.C_vendnoTextBox.Name = "C_vendnoTextBox"
        Me.C_vendnoTextBox.ReadOnly = True
        Me.C_vendnoTextBox.Size = New System.Drawing.Size(20, 21)
        Me.C_vendnoTextBox.TabIndex = 270
        Me.C_vendnoTextBox.TabStop = False
        '
        'C_companyTextBox
        '
        Me.C_companyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_company", True))
        Me.C_companyTextBox.Location = New System.Drawing.Point(583, 37)
        Me.C_companyTextBox.Name = "C_companyTextBox"
        Me.C_companyTextBox.ReadOnly = True
        Me.C_companyTextBox.Size = New System.Drawing.Size(20, 21)
        Me.C_companyTextBox.TabIndex = 271
        Me.C_companyTextBox.TabStop = False
        '
        'C_last12TextBox
        '
        Me.C_last12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_last12", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_last12TextBox.Location = New System.Drawing.Point(234, 363)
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
        Me.C_last11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_last11", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_last11TextBox.Location = New System.Drawing.Point(234, 338)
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
        Me.C_last10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_last10", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_last10TextBox.Location = New System.Drawing.Point(234, 313)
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
        Me.C_last09TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_last09", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_last09TextBox.Location = New System.Drawing.Point(234, 288)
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
        Me.C_last08TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_last08", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_last08TextBox.Location = New System.Drawing.Point(234, 263)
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
        Me.C_last07TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_last07", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_last07TextBox.Location = New System.Drawing.Point(234, 238)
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
        Me.C_last06TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_last06", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_last06TextBox.Location = New System.Drawing.Point(234, 213)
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
        Me.C_last05TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_last05", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_last05TextBox.Location = New System.Drawing.Point(234, 188)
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
        Me.C_last04TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_last04", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_last04TextBox.Location = New System.Drawing.Point(234, 163)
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
        Me.C_last03TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_last03", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_last03TextBox.Location = New System.Drawing.Point(234, 138)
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
        Me.C_last02TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_last02", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_last02TextBox.Location = New System.Drawing.Point(234, 113)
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
        Me.C_last01TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_last01", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_last01TextBox.Location = New System.Drawing.Point(234, 88)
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
        Me.vp_LastTotalTextBox.Location = New System.Drawing.Point(234, 397)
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
        Me.C_curt12TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_curt12", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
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
        Me.C_curt11TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_curt11", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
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
        Me.C_curt10TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_curt10", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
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
        Me.C_curt08TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_curt08", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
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
        Me.C_curt07TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_curt07", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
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
        Me.C_curt06TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_curt06", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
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
        Me.C_curt05TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_curt05", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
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
        Me.C_curt04TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_curt04", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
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
        Me.C_curt03TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_curt03", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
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
        Me.C_curt02TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_curt02", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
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
        Me.C_curt09TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_curt09", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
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
        Me.C_curt01TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VendorBindingSource, "c_curt01", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.C_curt01TextBox.Location = New System.Drawing.Point(110, 88)
        Me.C_curt01TextBox.MaxLength = 20
        Me.C_curt01TextBox.Name = "C_curt01TextBox"
        Me.C_curt01TextBox.ReadOnly = True
        Me.C_curt01TextBox.Size = New System.Drawing.Size(100, 21)
        Me.C_curt01TextBox.TabIndex = 274
        Me.C_curt01TextBox.TabStop = False
        Me.C_curt01TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'VendSales
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(609, 464)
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
        Me.Controls.Add(Me.C_companyTextBox)
        Me.Controls.Add(Me.C_vendnoTextBox)
        Me.Controls.Add(Label19)
        Me.Controls.Add(Me.FormHeader)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(625, 500)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(625, 500)
        Me.Name = "VendSales"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vendor Sales History"
        CType(Me.InventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InventoryDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FormHeader As System.Windows.Forms.Label
    Friend WithEvents InventoryDataSet As EvmeRel.InventoryDataSet
    Friend WithEvents InventoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventoryTableAdapter As EvmeRel.InventoryDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents TableAdapterManagerInvt As EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager
    Friend WithEvents VendorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VendorTableAdapter As EvmeRel.InventoryDataSetTableAdapters.VendorTableAdapter
    Friend WithEvents C_vendnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_companyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_last12TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_last11TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_last10TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_last09TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_last08TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_last07TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_last06TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_last05TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_last04TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_last03TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_last02TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_last01TextBox As System.Windows.Forms.TextBox
    Friend WithEvents vp_LastTotalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents vp_CurtTotalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_curt12TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_curt11TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_curt10TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_curt08TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_curt07TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_curt06TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_curt05TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_curt04TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_curt03TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_curt02TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_curt09TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_curt01TextBox As System.Windows.Forms.TextBox
End Class
