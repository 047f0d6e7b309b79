<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GLUpdates
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GLUpdates))
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.UpdTitle = New System.Windows.Forms.Label()
        Me.GeneralDataSet = New EvmeRel.GeneralDataSet()
        Me.GLsystemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GLsystemTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.GLsystemTableAdapter()
        Me.TableAdapterManager = New EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager()
        Me.JournalTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.JournalTableAdapter()
        Me.TrackOrderTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.TrackOrderTableAdapter()
        Me.AccountsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccountsTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.AccountsTableAdapter()
        Me.JournalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LinkCodesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LinkCodesTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.LinkCodesTableAdapter()
        Me.C_keyidTextBox = New System.Windows.Forms.TextBox()
        Me.ApMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ApMasterTableAdapter = New EvmeRel.GeneralDataSetTableAdapters.apMasterTableAdapter()
        Me.TrackOrderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OrdersDataSet = New EvmeRel.OrdersDataSet()
        Me.CardTranBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CardTranTableAdapter = New EvmeRel.OrdersDataSetTableAdapters.CardTranTableAdapter()
        Me.TableAdapterManagerOrd = New EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager()
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GLsystemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JournalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinkCodesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackOrderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CardTranBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(22, 43)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(480, 27)
        Me.ProgressBar1.TabIndex = 0
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'UpdTitle
        '
        Me.UpdTitle.AutoSize = True
        Me.UpdTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdTitle.Location = New System.Drawing.Point(22, 14)
        Me.UpdTitle.Name = "UpdTitle"
        Me.UpdTitle.Size = New System.Drawing.Size(95, 16)
        Me.UpdTitle.TabIndex = 1
        Me.UpdTitle.Text = "Process Label"
        '
        'GeneralDataSet
        '
        Me.GeneralDataSet.DataSetName = "GeneralDataSet"
        Me.GeneralDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GLsystemBindingSource
        '
        Me.GLsystemBindingSource.DataMember = "GLsystem"
        Me.GLsystemBindingSource.DataSource = Me.GeneralDataSet
        '
        'GLsystemTableAdapter
        '
        Me.GLsystemTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AccountsTableAdapter = Nothing
        Me.TableAdapterManager.apDetailsTableAdapter = Nothing
        Me.TableAdapterManager.apDistributionTableAdapter = Nothing
        Me.TableAdapterManager.apMasterTableAdapter = Nothing
        Me.TableAdapterManager.apPrtChecksTableAdapter = Nothing
        Me.TableAdapterManager.apRegisterTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.BusStatusTableAdapter = Nothing
        Me.TableAdapterManager.GLsystemTableAdapter = Me.GLsystemTableAdapter
        Me.TableAdapterManager.JournalTableAdapter = Me.JournalTableAdapter
        Me.TableAdapterManager.LinkCodesTableAdapter = Nothing
        Me.TableAdapterManager.TrackOrderTableAdapter = Me.TrackOrderTableAdapter
        Me.TableAdapterManager.UpdateOrder = EvmeRel.GeneralDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'JournalTableAdapter
        '
        Me.JournalTableAdapter.ClearBeforeFill = True
        '
        'TrackOrderTableAdapter
        '
        Me.TrackOrderTableAdapter.ClearBeforeFill = True
        '
        'AccountsBindingSource
        '
        Me.AccountsBindingSource.DataMember = "Accounts"
        Me.AccountsBindingSource.DataSource = Me.GeneralDataSet
        '
        'AccountsTableAdapter
        '
        Me.AccountsTableAdapter.ClearBeforeFill = True
        '
        'JournalBindingSource
        '
        Me.JournalBindingSource.DataMember = "Journal"
        Me.JournalBindingSource.DataSource = Me.GeneralDataSet
        '
        'LinkCodesBindingSource
        '
        Me.LinkCodesBindingSource.DataMember = "LinkCodes"
        Me.LinkCodesBindingSource.DataSource = Me.GeneralDataSet
        '
        'LinkCodesTableAdapter
        '
        Me.LinkCodesTableAdapter.ClearBeforeFill = True
        '
        'C_keyidTextBox
        '
        Me.C_keyidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JournalBindingSource, "c_keyid", True))
        Me.C_keyidTextBox.Location = New System.Drawing.Point(367, 12)
        Me.C_keyidTextBox.MaxLength = 10
        Me.C_keyidTextBox.Name = "C_keyidTextBox"
        Me.C_keyidTextBox.ReadOnly = True
        Me.C_keyidTextBox.Size = New System.Drawing.Size(20, 20)
        Me.C_keyidTextBox.TabIndex = 3
        Me.C_keyidTextBox.TabStop = False
        '
        'ApMasterBindingSource
        '
        Me.ApMasterBindingSource.DataMember = "apMaster"
        Me.ApMasterBindingSource.DataSource = Me.GeneralDataSet
        '
        'ApMasterTableAdapter
        '
        Me.ApMasterTableAdapter.ClearBeforeFill = True
        '
        'TrackOrderBindingSource
        '
        Me.TrackOrderBindingSource.DataMember = "TrackOrder"
        Me.TrackOrderBindingSource.DataSource = Me.GeneralDataSet
        '
        'OrdersDataSet
        '
        Me.OrdersDataSet.DataSetName = "OrdersDataSet"
        Me.OrdersDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CardTranBindingSource
        '
        Me.CardTranBindingSource.DataMember = "CardTran"
        Me.CardTranBindingSource.DataSource = Me.OrdersDataSet
        '
        'CardTranTableAdapter
        '
        Me.CardTranTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManagerOrd
        '
        Me.TableAdapterManagerOrd.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManagerOrd.CalendarTableAdapter = Nothing
        Me.TableAdapterManagerOrd.CardTranTableAdapter = Me.CardTranTableAdapter
        Me.TableAdapterManagerOrd.DetailKitTableAdapter = Nothing
        Me.TableAdapterManagerOrd.DetailsTableAdapter = Nothing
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
        '
        'GLUpdates
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(526, 99)
        Me.Controls.Add(Me.C_keyidTextBox)
        Me.Controls.Add(Me.UpdTitle)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(542, 135)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(542, 135)
        Me.Name = "GLUpdates"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Processing... "
        CType(Me.GeneralDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GLsystemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JournalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinkCodesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackOrderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OrdersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CardTranBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ProgressBar1 As Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As Timer
    Friend WithEvents UpdTitle As Label
    Friend WithEvents GeneralDataSet As GeneralDataSet
    Friend WithEvents GLsystemBindingSource As BindingSource
    Friend WithEvents GLsystemTableAdapter As GeneralDataSetTableAdapters.GLsystemTableAdapter
    Friend WithEvents TableAdapterManager As GeneralDataSetTableAdapters.TableAdapterManager
    Friend WithEvents AccountsBindingSource As BindingSource
    Friend WithEvents AccountsTableAdapter As GeneralDataSetTableAdapters.AccountsTableAdapter
    Friend WithEvents JournalBindingSource As BindingSource
    Friend WithEvents JournalTableAdapter As GeneralDataSetTableAdapters.JournalTableAdapter
    Friend WithEvents LinkCodesBindingSource As BindingSource
    Friend WithEvents LinkCodesTableAdapter As GeneralDataSetTableAdapters.LinkCodesTableAdapter
    Friend WithEvents C_keyidTextBox As TextBox
    Friend WithEvents ApMasterBindingSource As BindingSource
    Friend WithEvents ApMasterTableAdapter As GeneralDataSetTableAdapters.apMasterTableAdapter
    Friend WithEvents TrackOrderBindingSource As BindingSource
    Friend WithEvents TrackOrderTableAdapter As GeneralDataSetTableAdapters.TrackOrderTableAdapter
    Friend WithEvents OrdersDataSet As OrdersDataSet
    Friend WithEvents CardTranBindingSource As BindingSource
    Friend WithEvents CardTranTableAdapter As OrdersDataSetTableAdapters.CardTranTableAdapter
    Friend WithEvents TableAdapterManagerOrd As OrdersDataSetTableAdapters.TableAdapterManager
End Class
