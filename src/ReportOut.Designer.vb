<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReportOut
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
        Dim Shipment_codeLabel As System.Windows.Forms.Label
        Me.TrxLoadingDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TrxLoadingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SyririaDataSet = New SyriRia.syririaDataSet()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TrxLoadingTableAdapter = New SyriRia.syririaDataSetTableAdapters.trxLoadingTableAdapter()
        Me.TableAdapterManager = New SyriRia.syririaDataSetTableAdapters.TableAdapterManager()
        Me.Shipment_codeComboBox = New System.Windows.Forms.ComboBox()
        Me.ShipmentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipmentTableAdapter = New SyriRia.syririaDataSetTableAdapters.shipmentTableAdapter()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Shipment_codeLabel = New System.Windows.Forms.Label()
        CType(Me.TrxLoadingDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrxLoadingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SyririaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipmentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Shipment_codeLabel
        '
        Shipment_codeLabel.AutoSize = True
        Shipment_codeLabel.Location = New System.Drawing.Point(16, 50)
        Shipment_codeLabel.Name = "Shipment_codeLabel"
        Shipment_codeLabel.Size = New System.Drawing.Size(104, 17)
        Shipment_codeLabel.TabIndex = 13
        Shipment_codeLabel.Text = "shipment code:"
        '
        'TrxLoadingDataGridView
        '
        Me.TrxLoadingDataGridView.AllowUserToAddRows = False
        Me.TrxLoadingDataGridView.AllowUserToDeleteRows = False
        Me.TrxLoadingDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TrxLoadingDataGridView.AutoGenerateColumns = False
        Me.TrxLoadingDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.TrxLoadingDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.TrxLoadingDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TrxLoadingDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.nl, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn16})
        Me.TrxLoadingDataGridView.DataSource = Me.TrxLoadingBindingSource
        Me.TrxLoadingDataGridView.Location = New System.Drawing.Point(14, 90)
        Me.TrxLoadingDataGridView.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TrxLoadingDataGridView.Name = "TrxLoadingDataGridView"
        Me.TrxLoadingDataGridView.ReadOnly = True
        Me.TrxLoadingDataGridView.RowTemplate.Height = 28
        Me.TrxLoadingDataGridView.Size = New System.Drawing.Size(1010, 346)
        Me.TrxLoadingDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "transaction_loading_id"
        Me.DataGridViewTextBoxColumn1.HeaderText = "id"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 44
        '
        'nl
        '
        Me.nl.DataPropertyName = "nl"
        Me.nl.HeaderText = "nl"
        Me.nl.Name = "nl"
        Me.nl.ReadOnly = True
        Me.nl.Width = 44
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "shipment_code"
        Me.DataGridViewTextBoxColumn10.HeaderText = "shipment code"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 114
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "vehicle_no"
        Me.DataGridViewTextBoxColumn13.HeaderText = "vehicle no"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 89
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "driver"
        Me.DataGridViewTextBoxColumn17.HeaderText = "driver"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 69
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "bruto_weight"
        Me.DataGridViewTextBoxColumn2.HeaderText = "bruto"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 66
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "tara_weight"
        Me.DataGridViewTextBoxColumn3.HeaderText = "tara"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 58
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "netto_weight"
        Me.DataGridViewTextBoxColumn4.HeaderText = "netto"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 65
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "stockpile_name"
        Me.DataGridViewTextBoxColumn12.HeaderText = "stockpile name"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Width = 116
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "slip_out"
        Me.DataGridViewTextBoxColumn16.HeaderText = "slip"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 54
        '
        'TrxLoadingBindingSource
        '
        Me.TrxLoadingBindingSource.DataMember = "trxLoading"
        Me.TrxLoadingBindingSource.DataSource = Me.SyririaDataSet
        '
        'SyririaDataSet
        '
        Me.SyririaDataSet.DataSetName = "syririaDataSet"
        Me.SyririaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(427, 10)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(67, 44)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Search"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(197, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 17)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "S/D"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(235, 10)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(178, 22)
        Me.DateTimePicker2.TabIndex = 8
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(14, 10)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(178, 22)
        Me.DateTimePicker1.TabIndex = 7
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(571, 10)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(67, 44)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = "Print"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(499, 10)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(67, 44)
        Me.Button3.TabIndex = 12
        Me.Button3.Text = "Search local"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(643, 10)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(67, 44)
        Me.Button4.TabIndex = 13
        Me.Button4.Text = "Export"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TrxLoadingTableAdapter
        '
        Me.TrxLoadingTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.contractTableAdapter = Nothing
        Me.TableAdapterManager.customerTableAdapter = Nothing
        Me.TableAdapterManager.freight_costTableAdapter = Nothing
        Me.TableAdapterManager.freightTableAdapter = Nothing
        Me.TableAdapterManager.laborTableAdapter = Nothing
        Me.TableAdapterManager.master_vesselTableAdapter = Nothing
        Me.TableAdapterManager.mutasi_headerTableAdapter = Nothing
        Me.TableAdapterManager.salesTableAdapter = Nothing
        Me.TableAdapterManager.shipmentTableAdapter = Nothing
        Me.TableAdapterManager.stockpile_contractTableAdapter = Nothing
        Me.TableAdapterManager.stockpileTableAdapter = Nothing
        Me.TableAdapterManager.surattugasTableAdapter = Nothing
        Me.TableAdapterManager.transaction_loadingTableAdapter = Nothing
        Me.TableAdapterManager.transaction_timbangan_revTableAdapter = Nothing
        Me.TableAdapterManager.transaction_timbanganTableAdapter = Nothing
        Me.TableAdapterManager.transactionTableAdapter = Nothing
        Me.TableAdapterManager.unloading_costTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = SyriRia.syririaDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.user_stockpileTableAdapter = Nothing
        Me.TableAdapterManager.userTableAdapter = Nothing
        Me.TableAdapterManager.vehicleTableAdapter = Nothing
        Me.TableAdapterManager.vendor_handling_costTableAdapter = Nothing
        Me.TableAdapterManager.vendor_handlingTableAdapter = Nothing
        Me.TableAdapterManager.vendorTableAdapter = Nothing
        '
        'Shipment_codeComboBox
        '
        Me.Shipment_codeComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Shipment_codeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Shipment_codeComboBox.DataSource = Me.ShipmentBindingSource
        Me.Shipment_codeComboBox.DisplayMember = "shipment_code"
        Me.Shipment_codeComboBox.FormattingEnabled = True
        Me.Shipment_codeComboBox.Location = New System.Drawing.Point(125, 46)
        Me.Shipment_codeComboBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Shipment_codeComboBox.Name = "Shipment_codeComboBox"
        Me.Shipment_codeComboBox.Size = New System.Drawing.Size(288, 24)
        Me.Shipment_codeComboBox.TabIndex = 14
        Me.Shipment_codeComboBox.ValueMember = "shipment_id"
        '
        'ShipmentBindingSource
        '
        Me.ShipmentBindingSource.DataMember = "shipment"
        Me.ShipmentBindingSource.DataSource = Me.SyririaDataSet
        '
        'ShipmentTableAdapter
        '
        Me.ShipmentTableAdapter.ClearBeforeFill = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(727, 21)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(299, 66)
        Me.TextBox1.TabIndex = 15
        '
        'ReportOut
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1035, 446)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Shipment_codeLabel)
        Me.Controls.Add(Me.Shipment_codeComboBox)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DateTimePicker2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.TrxLoadingDataGridView)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "ReportOut"
        Me.Text = "ReportOut"
        CType(Me.TrxLoadingDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrxLoadingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SyririaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipmentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SyririaDataSet As SyriRia.syririaDataSet
    Friend WithEvents TrxLoadingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TrxLoadingTableAdapter As SyriRia.syririaDataSetTableAdapters.trxLoadingTableAdapter
    Friend WithEvents TableAdapterManager As SyriRia.syririaDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TrxLoadingDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Shipment_codeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ShipmentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ShipmentTableAdapter As SyriRia.syririaDataSetTableAdapters.shipmentTableAdapter
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
