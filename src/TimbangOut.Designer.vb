<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TimbangOut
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
        Dim Vehicle_noLabel As System.Windows.Forms.Label
        Dim Bruto_weightLabel As System.Windows.Forms.Label
        Dim Tara_weightLabel As System.Windows.Forms.Label
        Dim Netto_weightLabel As System.Windows.Forms.Label
        Dim Entry_dateLabel As System.Windows.Forms.Label
        Dim Slip_outLabel As System.Windows.Forms.Label
        Dim Entry_byLabel As System.Windows.Forms.Label
        Dim DriverLabel As System.Windows.Forms.Label
        Dim NlLabel As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Me.TrxLoadingDataGridView = New System.Windows.Forms.DataGridView()
        Me.VehiclenoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShipmentcodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BrutoweightDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaraweightDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EntrydateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransactioninDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransactionoutDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DriverDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransactionloadingidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NettoweightDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShipmentidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EntrybyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TruckstatusDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SyncDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockpileidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StockpilenameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SlipoutDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UsernameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NlDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TrxLoadingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SyririaDataSet = New SyriRia.syririaDataSet()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.txtvehicleNo = New System.Windows.Forms.TextBox()
        Me.Shipment_codeComboBox = New System.Windows.Forms.ComboBox()
        Me.ShipmentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Vehicle_noTextBox = New System.Windows.Forms.TextBox()
        Me.Bruto_weightTextBox = New System.Windows.Forms.TextBox()
        Me.Tara_weightTextBox = New System.Windows.Forms.TextBox()
        Me.Netto_weightTextBox = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TimbangTextBox = New System.Windows.Forms.TextBox()
        Me.TrxLoadingTableAdapter = New SyriRia.syririaDataSetTableAdapters.trxLoadingTableAdapter()
        Me.TableAdapterManager = New SyriRia.syririaDataSetTableAdapters.TableAdapterManager()
        Me.ShipmentTableAdapter = New SyriRia.syririaDataSetTableAdapters.shipmentTableAdapter()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Entry_dateLabel1 = New System.Windows.Forms.Label()
        Me.Slip_outLabel1 = New System.Windows.Forms.Label()
        Me.Entry_byLabel1 = New System.Windows.Forms.Label()
        Me.DriverTextBox = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.NlTextBox = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NumericUpDownBRT = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NumericUpDownFPS = New System.Windows.Forms.NumericUpDown()
        Me.ButtonCAMARA = New System.Windows.Forms.Button()
        Me.SyririaDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.transaction_id_text = New System.Windows.Forms.TextBox()
        Shipment_codeLabel = New System.Windows.Forms.Label()
        Vehicle_noLabel = New System.Windows.Forms.Label()
        Bruto_weightLabel = New System.Windows.Forms.Label()
        Tara_weightLabel = New System.Windows.Forms.Label()
        Netto_weightLabel = New System.Windows.Forms.Label()
        Entry_dateLabel = New System.Windows.Forms.Label()
        Slip_outLabel = New System.Windows.Forms.Label()
        Entry_byLabel = New System.Windows.Forms.Label()
        DriverLabel = New System.Windows.Forms.Label()
        NlLabel = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        CType(Me.TrxLoadingDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrxLoadingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SyririaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipmentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownBRT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownFPS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SyririaDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Shipment_codeLabel
        '
        Shipment_codeLabel.AutoSize = True
        Shipment_codeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Shipment_codeLabel.Location = New System.Drawing.Point(356, 78)
        Shipment_codeLabel.Name = "Shipment_codeLabel"
        Shipment_codeLabel.Size = New System.Drawing.Size(145, 25)
        Shipment_codeLabel.TabIndex = 52
        Shipment_codeLabel.Text = "shipment code:"
        '
        'Vehicle_noLabel
        '
        Vehicle_noLabel.AutoSize = True
        Vehicle_noLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Vehicle_noLabel.Location = New System.Drawing.Point(356, 146)
        Vehicle_noLabel.Name = "Vehicle_noLabel"
        Vehicle_noLabel.Size = New System.Drawing.Size(106, 25)
        Vehicle_noLabel.TabIndex = 53
        Vehicle_noLabel.Text = "vehicle no:"
        '
        'Bruto_weightLabel
        '
        Bruto_weightLabel.AutoSize = True
        Bruto_weightLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Bruto_weightLabel.Location = New System.Drawing.Point(356, 212)
        Bruto_weightLabel.Name = "Bruto_weightLabel"
        Bruto_weightLabel.Size = New System.Drawing.Size(123, 25)
        Bruto_weightLabel.TabIndex = 54
        Bruto_weightLabel.Text = "bruto weight:"
        '
        'Tara_weightLabel
        '
        Tara_weightLabel.AutoSize = True
        Tara_weightLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Tara_weightLabel.Location = New System.Drawing.Point(356, 245)
        Tara_weightLabel.Name = "Tara_weightLabel"
        Tara_weightLabel.Size = New System.Drawing.Size(112, 25)
        Tara_weightLabel.TabIndex = 55
        Tara_weightLabel.Text = "tara weight:"
        '
        'Netto_weightLabel
        '
        Netto_weightLabel.AutoSize = True
        Netto_weightLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Netto_weightLabel.Location = New System.Drawing.Point(357, 278)
        Netto_weightLabel.Name = "Netto_weightLabel"
        Netto_weightLabel.Size = New System.Drawing.Size(122, 25)
        Netto_weightLabel.TabIndex = 56
        Netto_weightLabel.Text = "netto weight:"
        '
        'Entry_dateLabel
        '
        Entry_dateLabel.AutoSize = True
        Entry_dateLabel.ForeColor = System.Drawing.SystemColors.Control
        Entry_dateLabel.Location = New System.Drawing.Point(796, 544)
        Entry_dateLabel.Name = "Entry_dateLabel"
        Entry_dateLabel.Size = New System.Drawing.Size(76, 17)
        Entry_dateLabel.TabIndex = 71
        Entry_dateLabel.Text = "entry date:"
        '
        'Slip_outLabel
        '
        Slip_outLabel.AutoSize = True
        Slip_outLabel.ForeColor = System.Drawing.SystemColors.Control
        Slip_outLabel.Location = New System.Drawing.Point(795, 570)
        Slip_outLabel.Name = "Slip_outLabel"
        Slip_outLabel.Size = New System.Drawing.Size(57, 17)
        Slip_outLabel.TabIndex = 72
        Slip_outLabel.Text = "slip out:"
        '
        'Entry_byLabel
        '
        Entry_byLabel.AutoSize = True
        Entry_byLabel.ForeColor = System.Drawing.SystemColors.Control
        Entry_byLabel.Location = New System.Drawing.Point(807, 601)
        Entry_byLabel.Name = "Entry_byLabel"
        Entry_byLabel.Size = New System.Drawing.Size(63, 17)
        Entry_byLabel.TabIndex = 73
        Entry_byLabel.Text = "entry by:"
        '
        'DriverLabel
        '
        DriverLabel.AutoSize = True
        DriverLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DriverLabel.Location = New System.Drawing.Point(357, 178)
        DriverLabel.Name = "DriverLabel"
        DriverLabel.Size = New System.Drawing.Size(66, 25)
        DriverLabel.TabIndex = 74
        DriverLabel.Text = "driver:"
        '
        'NlLabel
        '
        NlLabel.AutoSize = True
        NlLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NlLabel.Location = New System.Drawing.Point(356, 114)
        NlLabel.Name = "NlLabel"
        NlLabel.Size = New System.Drawing.Size(33, 25)
        NlLabel.TabIndex = 75
        NlLabel.Text = "nl:"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Label6.Location = New System.Drawing.Point(361, 468)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(143, 17)
        Label6.TabIndex = 92
        Label6.Text = "transaction loading id"
        '
        'TrxLoadingDataGridView
        '
        Me.TrxLoadingDataGridView.AllowUserToAddRows = False
        Me.TrxLoadingDataGridView.AllowUserToDeleteRows = False
        Me.TrxLoadingDataGridView.AutoGenerateColumns = False
        Me.TrxLoadingDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.TrxLoadingDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.TrxLoadingDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TrxLoadingDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VehiclenoDataGridViewTextBoxColumn, Me.ShipmentcodeDataGridViewTextBoxColumn, Me.nl, Me.BrutoweightDataGridViewTextBoxColumn, Me.TaraweightDataGridViewTextBoxColumn, Me.EntrydateDataGridViewTextBoxColumn, Me.TransactioninDataGridViewTextBoxColumn, Me.TransactionoutDataGridViewTextBoxColumn, Me.DriverDataGridViewTextBoxColumn, Me.TransactionloadingidDataGridViewTextBoxColumn, Me.NettoweightDataGridViewTextBoxColumn, Me.ShipmentidDataGridViewTextBoxColumn, Me.EntrybyDataGridViewTextBoxColumn, Me.TruckstatusDataGridViewTextBoxColumn, Me.SyncDataGridViewTextBoxColumn, Me.StockpileidDataGridViewTextBoxColumn, Me.StockpilenameDataGridViewTextBoxColumn, Me.SlipoutDataGridViewTextBoxColumn, Me.UsernameDataGridViewTextBoxColumn, Me.NlDataGridViewTextBoxColumn})
        Me.TrxLoadingDataGridView.DataSource = Me.TrxLoadingBindingSource
        Me.TrxLoadingDataGridView.Location = New System.Drawing.Point(11, 46)
        Me.TrxLoadingDataGridView.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TrxLoadingDataGridView.Name = "TrxLoadingDataGridView"
        Me.TrxLoadingDataGridView.ReadOnly = True
        Me.TrxLoadingDataGridView.RowTemplate.Height = 28
        Me.TrxLoadingDataGridView.Size = New System.Drawing.Size(328, 843)
        Me.TrxLoadingDataGridView.TabIndex = 1
        '
        'VehiclenoDataGridViewTextBoxColumn
        '
        Me.VehiclenoDataGridViewTextBoxColumn.DataPropertyName = "vehicle_no"
        Me.VehiclenoDataGridViewTextBoxColumn.HeaderText = "vehicle_no"
        Me.VehiclenoDataGridViewTextBoxColumn.Name = "VehiclenoDataGridViewTextBoxColumn"
        Me.VehiclenoDataGridViewTextBoxColumn.ReadOnly = True
        Me.VehiclenoDataGridViewTextBoxColumn.Width = 101
        '
        'ShipmentcodeDataGridViewTextBoxColumn
        '
        Me.ShipmentcodeDataGridViewTextBoxColumn.DataPropertyName = "shipment_code"
        Me.ShipmentcodeDataGridViewTextBoxColumn.HeaderText = "shipment_code"
        Me.ShipmentcodeDataGridViewTextBoxColumn.Name = "ShipmentcodeDataGridViewTextBoxColumn"
        Me.ShipmentcodeDataGridViewTextBoxColumn.ReadOnly = True
        Me.ShipmentcodeDataGridViewTextBoxColumn.Width = 129
        '
        'nl
        '
        Me.nl.DataPropertyName = "nl"
        Me.nl.HeaderText = "nl"
        Me.nl.Name = "nl"
        Me.nl.ReadOnly = True
        Me.nl.Width = 44
        '
        'BrutoweightDataGridViewTextBoxColumn
        '
        Me.BrutoweightDataGridViewTextBoxColumn.DataPropertyName = "bruto_weight"
        Me.BrutoweightDataGridViewTextBoxColumn.HeaderText = "bruto_weight"
        Me.BrutoweightDataGridViewTextBoxColumn.Name = "BrutoweightDataGridViewTextBoxColumn"
        Me.BrutoweightDataGridViewTextBoxColumn.ReadOnly = True
        Me.BrutoweightDataGridViewTextBoxColumn.Width = 114
        '
        'TaraweightDataGridViewTextBoxColumn
        '
        Me.TaraweightDataGridViewTextBoxColumn.DataPropertyName = "tara_weight"
        Me.TaraweightDataGridViewTextBoxColumn.HeaderText = "tara_weight"
        Me.TaraweightDataGridViewTextBoxColumn.Name = "TaraweightDataGridViewTextBoxColumn"
        Me.TaraweightDataGridViewTextBoxColumn.ReadOnly = True
        Me.TaraweightDataGridViewTextBoxColumn.Width = 106
        '
        'EntrydateDataGridViewTextBoxColumn
        '
        Me.EntrydateDataGridViewTextBoxColumn.DataPropertyName = "entry_date"
        Me.EntrydateDataGridViewTextBoxColumn.HeaderText = "entry_date"
        Me.EntrydateDataGridViewTextBoxColumn.Name = "EntrydateDataGridViewTextBoxColumn"
        Me.EntrydateDataGridViewTextBoxColumn.ReadOnly = True
        Me.EntrydateDataGridViewTextBoxColumn.Width = 101
        '
        'TransactioninDataGridViewTextBoxColumn
        '
        Me.TransactioninDataGridViewTextBoxColumn.DataPropertyName = "transaction_in"
        Me.TransactioninDataGridViewTextBoxColumn.HeaderText = "transaction_in"
        Me.TransactioninDataGridViewTextBoxColumn.Name = "TransactioninDataGridViewTextBoxColumn"
        Me.TransactioninDataGridViewTextBoxColumn.ReadOnly = True
        Me.TransactioninDataGridViewTextBoxColumn.Width = 122
        '
        'TransactionoutDataGridViewTextBoxColumn
        '
        Me.TransactionoutDataGridViewTextBoxColumn.DataPropertyName = "transaction_out"
        Me.TransactionoutDataGridViewTextBoxColumn.HeaderText = "transaction_out"
        Me.TransactionoutDataGridViewTextBoxColumn.Name = "TransactionoutDataGridViewTextBoxColumn"
        Me.TransactionoutDataGridViewTextBoxColumn.ReadOnly = True
        Me.TransactionoutDataGridViewTextBoxColumn.Width = 131
        '
        'DriverDataGridViewTextBoxColumn
        '
        Me.DriverDataGridViewTextBoxColumn.DataPropertyName = "driver"
        Me.DriverDataGridViewTextBoxColumn.HeaderText = "driver"
        Me.DriverDataGridViewTextBoxColumn.Name = "DriverDataGridViewTextBoxColumn"
        Me.DriverDataGridViewTextBoxColumn.ReadOnly = True
        Me.DriverDataGridViewTextBoxColumn.Width = 69
        '
        'TransactionloadingidDataGridViewTextBoxColumn
        '
        Me.TransactionloadingidDataGridViewTextBoxColumn.DataPropertyName = "transaction_loading_id"
        Me.TransactionloadingidDataGridViewTextBoxColumn.HeaderText = "transaction_loading_id"
        Me.TransactionloadingidDataGridViewTextBoxColumn.Name = "TransactionloadingidDataGridViewTextBoxColumn"
        Me.TransactionloadingidDataGridViewTextBoxColumn.ReadOnly = True
        Me.TransactionloadingidDataGridViewTextBoxColumn.Width = 176
        '
        'NettoweightDataGridViewTextBoxColumn
        '
        Me.NettoweightDataGridViewTextBoxColumn.DataPropertyName = "netto_weight"
        Me.NettoweightDataGridViewTextBoxColumn.HeaderText = "netto_weight"
        Me.NettoweightDataGridViewTextBoxColumn.Name = "NettoweightDataGridViewTextBoxColumn"
        Me.NettoweightDataGridViewTextBoxColumn.ReadOnly = True
        Me.NettoweightDataGridViewTextBoxColumn.Width = 113
        '
        'ShipmentidDataGridViewTextBoxColumn
        '
        Me.ShipmentidDataGridViewTextBoxColumn.DataPropertyName = "shipment_id"
        Me.ShipmentidDataGridViewTextBoxColumn.HeaderText = "shipment_id"
        Me.ShipmentidDataGridViewTextBoxColumn.Name = "ShipmentidDataGridViewTextBoxColumn"
        Me.ShipmentidDataGridViewTextBoxColumn.ReadOnly = True
        Me.ShipmentidDataGridViewTextBoxColumn.Width = 109
        '
        'EntrybyDataGridViewTextBoxColumn
        '
        Me.EntrybyDataGridViewTextBoxColumn.DataPropertyName = "entry_by"
        Me.EntrybyDataGridViewTextBoxColumn.HeaderText = "entry_by"
        Me.EntrybyDataGridViewTextBoxColumn.Name = "EntrybyDataGridViewTextBoxColumn"
        Me.EntrybyDataGridViewTextBoxColumn.ReadOnly = True
        Me.EntrybyDataGridViewTextBoxColumn.Width = 88
        '
        'TruckstatusDataGridViewTextBoxColumn
        '
        Me.TruckstatusDataGridViewTextBoxColumn.DataPropertyName = "truck_status"
        Me.TruckstatusDataGridViewTextBoxColumn.HeaderText = "truck_status"
        Me.TruckstatusDataGridViewTextBoxColumn.Name = "TruckstatusDataGridViewTextBoxColumn"
        Me.TruckstatusDataGridViewTextBoxColumn.ReadOnly = True
        Me.TruckstatusDataGridViewTextBoxColumn.Width = 110
        '
        'SyncDataGridViewTextBoxColumn
        '
        Me.SyncDataGridViewTextBoxColumn.DataPropertyName = "sync"
        Me.SyncDataGridViewTextBoxColumn.HeaderText = "sync"
        Me.SyncDataGridViewTextBoxColumn.Name = "SyncDataGridViewTextBoxColumn"
        Me.SyncDataGridViewTextBoxColumn.ReadOnly = True
        Me.SyncDataGridViewTextBoxColumn.Width = 62
        '
        'StockpileidDataGridViewTextBoxColumn
        '
        Me.StockpileidDataGridViewTextBoxColumn.DataPropertyName = "stockpile_id"
        Me.StockpileidDataGridViewTextBoxColumn.HeaderText = "stockpile_id"
        Me.StockpileidDataGridViewTextBoxColumn.Name = "StockpileidDataGridViewTextBoxColumn"
        Me.StockpileidDataGridViewTextBoxColumn.ReadOnly = True
        Me.StockpileidDataGridViewTextBoxColumn.Width = 107
        '
        'StockpilenameDataGridViewTextBoxColumn
        '
        Me.StockpilenameDataGridViewTextBoxColumn.DataPropertyName = "stockpile_name"
        Me.StockpilenameDataGridViewTextBoxColumn.HeaderText = "stockpile_name"
        Me.StockpilenameDataGridViewTextBoxColumn.Name = "StockpilenameDataGridViewTextBoxColumn"
        Me.StockpilenameDataGridViewTextBoxColumn.ReadOnly = True
        Me.StockpilenameDataGridViewTextBoxColumn.Width = 131
        '
        'SlipoutDataGridViewTextBoxColumn
        '
        Me.SlipoutDataGridViewTextBoxColumn.DataPropertyName = "slip_out"
        Me.SlipoutDataGridViewTextBoxColumn.HeaderText = "slip_out"
        Me.SlipoutDataGridViewTextBoxColumn.Name = "SlipoutDataGridViewTextBoxColumn"
        Me.SlipoutDataGridViewTextBoxColumn.ReadOnly = True
        Me.SlipoutDataGridViewTextBoxColumn.Width = 82
        '
        'UsernameDataGridViewTextBoxColumn
        '
        Me.UsernameDataGridViewTextBoxColumn.DataPropertyName = "user_name"
        Me.UsernameDataGridViewTextBoxColumn.HeaderText = "user_name"
        Me.UsernameDataGridViewTextBoxColumn.Name = "UsernameDataGridViewTextBoxColumn"
        Me.UsernameDataGridViewTextBoxColumn.ReadOnly = True
        Me.UsernameDataGridViewTextBoxColumn.Width = 104
        '
        'NlDataGridViewTextBoxColumn
        '
        Me.NlDataGridViewTextBoxColumn.DataPropertyName = "nl"
        Me.NlDataGridViewTextBoxColumn.HeaderText = "nl"
        Me.NlDataGridViewTextBoxColumn.Name = "NlDataGridViewTextBoxColumn"
        Me.NlDataGridViewTextBoxColumn.ReadOnly = True
        Me.NlDataGridViewTextBoxColumn.Width = 44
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
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(272, 10)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(67, 30)
        Me.Button4.TabIndex = 52
        Me.Button4.Text = "Search"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'txtvehicleNo
        '
        Me.txtvehicleNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvehicleNo.Location = New System.Drawing.Point(11, 10)
        Me.txtvehicleNo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtvehicleNo.Name = "txtvehicleNo"
        Me.txtvehicleNo.Size = New System.Drawing.Size(256, 34)
        Me.txtvehicleNo.TabIndex = 51
        '
        'Shipment_codeComboBox
        '
        Me.Shipment_codeComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Shipment_codeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Shipment_codeComboBox.DataSource = Me.ShipmentBindingSource
        Me.Shipment_codeComboBox.DisplayMember = "shipment_code"
        Me.Shipment_codeComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shipment_codeComboBox.Location = New System.Drawing.Point(519, 74)
        Me.Shipment_codeComboBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Shipment_codeComboBox.Name = "Shipment_codeComboBox"
        Me.Shipment_codeComboBox.Size = New System.Drawing.Size(422, 33)
        Me.Shipment_codeComboBox.TabIndex = 53
        Me.Shipment_codeComboBox.ValueMember = "shipment_id"
        '
        'ShipmentBindingSource
        '
        Me.ShipmentBindingSource.DataMember = "shipment"
        Me.ShipmentBindingSource.DataSource = Me.SyririaDataSet
        '
        'Vehicle_noTextBox
        '
        Me.Vehicle_noTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxLoadingBindingSource, "vehicle_no", True))
        Me.Vehicle_noTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vehicle_noTextBox.Location = New System.Drawing.Point(519, 144)
        Me.Vehicle_noTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Vehicle_noTextBox.Name = "Vehicle_noTextBox"
        Me.Vehicle_noTextBox.Size = New System.Drawing.Size(422, 30)
        Me.Vehicle_noTextBox.TabIndex = 54
        '
        'Bruto_weightTextBox
        '
        Me.Bruto_weightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxLoadingBindingSource, "bruto_weight", True))
        Me.Bruto_weightTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bruto_weightTextBox.Location = New System.Drawing.Point(519, 210)
        Me.Bruto_weightTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Bruto_weightTextBox.Name = "Bruto_weightTextBox"
        Me.Bruto_weightTextBox.ReadOnly = True
        Me.Bruto_weightTextBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Bruto_weightTextBox.Size = New System.Drawing.Size(241, 30)
        Me.Bruto_weightTextBox.TabIndex = 56
        '
        'Tara_weightTextBox
        '
        Me.Tara_weightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxLoadingBindingSource, "tara_weight", True))
        Me.Tara_weightTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tara_weightTextBox.Location = New System.Drawing.Point(519, 242)
        Me.Tara_weightTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Tara_weightTextBox.Name = "Tara_weightTextBox"
        Me.Tara_weightTextBox.ReadOnly = True
        Me.Tara_weightTextBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Tara_weightTextBox.Size = New System.Drawing.Size(241, 30)
        Me.Tara_weightTextBox.TabIndex = 56
        '
        'Netto_weightTextBox
        '
        Me.Netto_weightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxLoadingBindingSource, "netto_weight", True))
        Me.Netto_weightTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Netto_weightTextBox.Location = New System.Drawing.Point(519, 274)
        Me.Netto_weightTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Netto_weightTextBox.Name = "Netto_weightTextBox"
        Me.Netto_weightTextBox.ReadOnly = True
        Me.Netto_weightTextBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Netto_weightTextBox.Size = New System.Drawing.Size(241, 30)
        Me.Netto_weightTextBox.TabIndex = 57
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(363, 318)
        Me.Button6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(130, 53)
        Me.Button6.TabIndex = 69
        Me.Button6.Text = "Get"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(594, 474)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(366, 54)
        Me.Button1.TabIndex = 68
        Me.Button1.Text = "Submit"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TimbangTextBox
        '
        Me.TimbangTextBox.BackColor = System.Drawing.Color.Lime
        Me.TimbangTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimbangTextBox.ForeColor = System.Drawing.Color.Black
        Me.TimbangTextBox.Location = New System.Drawing.Point(498, 318)
        Me.TimbangTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TimbangTextBox.Name = "TimbangTextBox"
        Me.TimbangTextBox.Size = New System.Drawing.Size(463, 57)
        Me.TimbangTextBox.TabIndex = 67
        Me.TimbangTextBox.Text = "0"
        Me.TimbangTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'ShipmentTableAdapter
        '
        Me.ShipmentTableAdapter.ClearBeforeFill = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(361, 10)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(597, 62)
        Me.Button3.TabIndex = 70
        Me.Button3.Text = "New"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'SerialPort1
        '
        Me.SerialPort1.DataBits = 7
        Me.SerialPort1.Parity = System.IO.Ports.Parity.Even
        '
        'Entry_dateLabel1
        '
        Me.Entry_dateLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxLoadingBindingSource, "entry_date", True))
        Me.Entry_dateLabel1.ForeColor = System.Drawing.SystemColors.Control
        Me.Entry_dateLabel1.Location = New System.Drawing.Point(876, 544)
        Me.Entry_dateLabel1.Name = "Entry_dateLabel1"
        Me.Entry_dateLabel1.Size = New System.Drawing.Size(89, 18)
        Me.Entry_dateLabel1.TabIndex = 72
        Me.Entry_dateLabel1.Text = "Label1"
        '
        'Slip_outLabel1
        '
        Me.Slip_outLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxLoadingBindingSource, "slip_out", True))
        Me.Slip_outLabel1.ForeColor = System.Drawing.SystemColors.Control
        Me.Slip_outLabel1.Location = New System.Drawing.Point(856, 570)
        Me.Slip_outLabel1.Name = "Slip_outLabel1"
        Me.Slip_outLabel1.Size = New System.Drawing.Size(89, 18)
        Me.Slip_outLabel1.TabIndex = 73
        Me.Slip_outLabel1.Text = "Label1"
        '
        'Entry_byLabel1
        '
        Me.Entry_byLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxLoadingBindingSource, "entry_by", True))
        Me.Entry_byLabel1.ForeColor = System.Drawing.SystemColors.Control
        Me.Entry_byLabel1.Location = New System.Drawing.Point(873, 601)
        Me.Entry_byLabel1.Name = "Entry_byLabel1"
        Me.Entry_byLabel1.Size = New System.Drawing.Size(89, 18)
        Me.Entry_byLabel1.TabIndex = 74
        Me.Entry_byLabel1.Text = "Label1"
        '
        'DriverTextBox
        '
        Me.DriverTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxLoadingBindingSource, "driver", True))
        Me.DriverTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DriverTextBox.Location = New System.Drawing.Point(519, 178)
        Me.DriverTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DriverTextBox.Name = "DriverTextBox"
        Me.DriverTextBox.Size = New System.Drawing.Size(422, 30)
        Me.DriverTextBox.TabIndex = 55
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(594, 544)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(366, 54)
        Me.Button2.TabIndex = 75
        Me.Button2.Text = "CLOSE"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'NlTextBox
        '
        Me.NlTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxLoadingBindingSource, "nl", True))
        Me.NlTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NlTextBox.Location = New System.Drawing.Point(519, 110)
        Me.NlTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NlTextBox.Name = "NlTextBox"
        Me.NlTextBox.Size = New System.Drawing.Size(422, 30)
        Me.NlTextBox.TabIndex = 76
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(951, 114)
        Me.Button5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(67, 28)
        Me.Button5.TabIndex = 77
        Me.Button5.Text = "Check"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(387, 390)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(148, 29)
        Me.Label1.TabIndex = 78
        Me.Label1.Text = "Data to sync:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(387, 426)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 29)
        Me.Label2.TabIndex = 79
        Me.Label2.Text = "Label2"
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.BackColor = System.Drawing.Color.Black
        Me.Button7.ForeColor = System.Drawing.Color.Cyan
        Me.Button7.Location = New System.Drawing.Point(693, 378)
        Me.Button7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(140, 39)
        Me.Button7.TabIndex = 88
        Me.Button7.Text = "Foto"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(905, 212)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 17)
        Me.Label3.TabIndex = 87
        Me.Label3.Text = "BRT"
        '
        'NumericUpDownBRT
        '
        Me.NumericUpDownBRT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownBRT.BackColor = System.Drawing.Color.Black
        Me.NumericUpDownBRT.ForeColor = System.Drawing.Color.Yellow
        Me.NumericUpDownBRT.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDownBRT.Location = New System.Drawing.Point(555, 434)
        Me.NumericUpDownBRT.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDownBRT.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.NumericUpDownBRT.Minimum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumericUpDownBRT.Name = "NumericUpDownBRT"
        Me.NumericUpDownBRT.Size = New System.Drawing.Size(80, 22)
        Me.NumericUpDownBRT.TabIndex = 86
        Me.NumericUpDownBRT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownBRT.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(905, 242)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 17)
        Me.Label4.TabIndex = 85
        Me.Label4.Text = "FPS"
        '
        'NumericUpDownFPS
        '
        Me.NumericUpDownFPS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NumericUpDownFPS.BackColor = System.Drawing.Color.Black
        Me.NumericUpDownFPS.ForeColor = System.Drawing.Color.Yellow
        Me.NumericUpDownFPS.Location = New System.Drawing.Point(468, 434)
        Me.NumericUpDownFPS.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NumericUpDownFPS.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDownFPS.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownFPS.Name = "NumericUpDownFPS"
        Me.NumericUpDownFPS.Size = New System.Drawing.Size(80, 22)
        Me.NumericUpDownFPS.TabIndex = 84
        Me.NumericUpDownFPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownFPS.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'ButtonCAMARA
        '
        Me.ButtonCAMARA.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonCAMARA.BackColor = System.Drawing.Color.Black
        Me.ButtonCAMARA.ForeColor = System.Drawing.Color.Cyan
        Me.ButtonCAMARA.Location = New System.Drawing.Point(548, 378)
        Me.ButtonCAMARA.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ButtonCAMARA.Name = "ButtonCAMARA"
        Me.ButtonCAMARA.Size = New System.Drawing.Size(140, 39)
        Me.ButtonCAMARA.TabIndex = 81
        Me.ButtonCAMARA.Text = "Cam"
        Me.ButtonCAMARA.UseVisualStyleBackColor = False
        '
        'SyririaDataSetBindingSource
        '
        Me.SyririaDataSetBindingSource.DataSource = Me.SyririaDataSet
        Me.SyririaDataSetBindingSource.Position = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(946, 692)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(141, 25)
        Me.Label5.TabIndex = 90
        Me.Label5.Text = "Gambar View"
        '
        'transaction_id_text
        '
        Me.transaction_id_text.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxLoadingBindingSource, "transaction_loading_id", True))
        Me.transaction_id_text.CausesValidation = False
        Me.transaction_id_text.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.transaction_id_text.Location = New System.Drawing.Point(361, 487)
        Me.transaction_id_text.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.transaction_id_text.Name = "transaction_id_text"
        Me.transaction_id_text.ReadOnly = True
        Me.transaction_id_text.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.transaction_id_text.Size = New System.Drawing.Size(172, 30)
        Me.transaction_id_text.TabIndex = 91
        '
        'TimbangOut
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1710, 839)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.transaction_id_text)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.NumericUpDownBRT)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.NumericUpDownFPS)
        Me.Controls.Add(Me.ButtonCAMARA)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(NlLabel)
        Me.Controls.Add(Me.NlTextBox)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(DriverLabel)
        Me.Controls.Add(Me.DriverTextBox)
        Me.Controls.Add(Entry_byLabel)
        Me.Controls.Add(Me.Entry_byLabel1)
        Me.Controls.Add(Slip_outLabel)
        Me.Controls.Add(Me.Slip_outLabel1)
        Me.Controls.Add(Entry_dateLabel)
        Me.Controls.Add(Me.Entry_dateLabel1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TimbangTextBox)
        Me.Controls.Add(Netto_weightLabel)
        Me.Controls.Add(Me.Netto_weightTextBox)
        Me.Controls.Add(Tara_weightLabel)
        Me.Controls.Add(Me.Tara_weightTextBox)
        Me.Controls.Add(Bruto_weightLabel)
        Me.Controls.Add(Me.Bruto_weightTextBox)
        Me.Controls.Add(Vehicle_noLabel)
        Me.Controls.Add(Me.Vehicle_noTextBox)
        Me.Controls.Add(Shipment_codeLabel)
        Me.Controls.Add(Me.Shipment_codeComboBox)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.txtvehicleNo)
        Me.Controls.Add(Me.TrxLoadingDataGridView)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "TimbangOut"
        Me.Text = "TimbangOut"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.TrxLoadingDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrxLoadingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SyririaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipmentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownBRT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownFPS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SyririaDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SyririaDataSet As SyriRia.syririaDataSet
    Friend WithEvents TrxLoadingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TrxLoadingTableAdapter As SyriRia.syririaDataSetTableAdapters.trxLoadingTableAdapter
    Friend WithEvents TableAdapterManager As SyriRia.syririaDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TrxLoadingDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents txtvehicleNo As System.Windows.Forms.TextBox
    Friend WithEvents Shipment_codeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Vehicle_noTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bruto_weightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tara_weightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Netto_weightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TimbangTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShipmentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ShipmentTableAdapter As SyriRia.syririaDataSetTableAdapters.shipmentTableAdapter
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents Entry_dateLabel1 As System.Windows.Forms.Label
    Friend WithEvents Slip_outLabel1 As System.Windows.Forms.Label
    Friend WithEvents Entry_byLabel1 As System.Windows.Forms.Label
    Friend WithEvents DriverTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents NlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownBRT As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownFPS As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButtonCAMARA As System.Windows.Forms.Button
    Friend WithEvents SyririaDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents transaction_id_text As System.Windows.Forms.TextBox
    Friend WithEvents VehiclenoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShipmentcodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BrutoweightDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaraweightDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EntrydateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TransactioninDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TransactionoutDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DriverDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TransactionloadingidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NettoweightDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShipmentidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EntrybyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TruckstatusDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SyncDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockpileidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockpilenameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SlipoutDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UsernameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NlDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
