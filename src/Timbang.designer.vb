Partial Class Timbang
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim No_surattugasLabel As System.Windows.Forms.Label
        Dim Vendor_nameLabel As System.Windows.Forms.Label
        Dim Po_noLabel As System.Windows.Forms.Label
        Dim Stockpile_nameLabel As System.Windows.Forms.Label
        Dim Vehicle_noLabel As System.Windows.Forms.Label
        Dim DriverLabel As System.Windows.Forms.Label
        Dim Permit_noLabel As System.Windows.Forms.Label
        Dim Transaction_dateLabel As System.Windows.Forms.Label
        Dim Loading_dateLabel As System.Windows.Forms.Label
        Dim Vehicle_nameLabel As System.Windows.Forms.Label
        Dim Freight_codeLabel As System.Windows.Forms.Label
        Dim Labor_nameLabel As System.Windows.Forms.Label
        Dim Vendor_handling_codeLabel As System.Windows.Forms.Label
        Dim Send_weightLabel As System.Windows.Forms.Label
        Dim Bruto_weightLabel As System.Windows.Forms.Label
        Dim Tarra_weightLabel As System.Windows.Forms.Label
        Dim Netto_weightLabel As System.Windows.Forms.Label
        Dim BlockLabel As System.Windows.Forms.Label
        Dim Contract_noLabel As System.Windows.Forms.Label
        Dim NotesLabel As System.Windows.Forms.Label
        Dim Transaction_inLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Transaction_idLabel As System.Windows.Forms.Label
        Dim Pecah_slip2Label As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Timbang))
        Me.TrxDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vehicle_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.block = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TrxBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SyririaDataSet = New syririaDataSet()
        Me.No_surattugasTextBox = New System.Windows.Forms.TextBox()
        Me.VendorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Po_noComboBox = New System.Windows.Forms.ComboBox()
        Me.TrxStockpileContractBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Stockpile_nameComboBox = New System.Windows.Forms.ComboBox()
        Me.StockpileBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Vehicle_noTextBox = New System.Windows.Forms.TextBox()
        Me.DriverTextBox = New System.Windows.Forms.TextBox()
        Me.Permit_noTextBox = New System.Windows.Forms.TextBox()
        Me.Transaction_dateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Loading_dateDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.TrxvehicleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Freight_codeComboBox = New System.Windows.Forms.ComboBox()
        Me.TrxsupplierfreightBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Labor_nameComboBox = New System.Windows.Forms.ComboBox()
        Me.LaborBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Vendor_handling_codeComboBox = New System.Windows.Forms.ComboBox()
        Me.Trxvendor_handlingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Send_weightTextBox = New System.Windows.Forms.TextBox()
        Me.Bruto_weightTextBox = New System.Windows.Forms.TextBox()
        Me.Tarra_weightTextBox = New System.Windows.Forms.TextBox()
        Me.Netto_weightTextBox = New System.Windows.Forms.TextBox()
        Me.BlockComboBox = New System.Windows.Forms.ComboBox()
        Me.TimbangTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TrxTableAdapter = New SyriRia.syririaDataSetTableAdapters.trxTableAdapter()
        Me.TableAdapterManager = New SyriRia.syririaDataSetTableAdapters.TableAdapterManager()
        Me.VendorTableAdapter = New SyriRia.syririaDataSetTableAdapters.vendorTableAdapter()
        Me.txtvehicleNo = New System.Windows.Forms.TextBox()
        Me.StockpileTableAdapter = New SyriRia.syririaDataSetTableAdapters.stockpileTableAdapter()
        Me.Contract_noTextBox = New System.Windows.Forms.TextBox()
        Me.TrxStockpileContractTableAdapter = New SyriRia.syririaDataSetTableAdapters.trxStockpileContractTableAdapter()
        Me.TrxvehicleTableAdapter = New SyriRia.syririaDataSetTableAdapters.trxvehicleTableAdapter()
        Me.TrxsupplierfreightTableAdapter = New SyriRia.syririaDataSetTableAdapters.trxsupplierfreightTableAdapter()
        Me.LaborTableAdapter = New SyriRia.syririaDataSetTableAdapters.laborTableAdapter()
        Me.Trxvendor_handlingTableAdapter = New SyriRia.syririaDataSetTableAdapters.trxvendor_handlingTableAdapter()
        Me.NotesTextBox = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Transaction_inDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Freight_cost_idLabel1 = New System.Windows.Forms.Label()
        Me.Unloading_cost_idLabel1 = New System.Windows.Forms.Label()
        Me.Handling_cost_idLabel1 = New System.Windows.Forms.Label()
        Me.Labor_idLabel1 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Stockpile_contract_idLabel1 = New System.Windows.Forms.Label()
        Me.Vendor_nameTextBox = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Vehicle_nameComboBox = New System.Windows.Forms.ComboBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Stockpile_idLabel1 = New System.Windows.Forms.Label()
        Me.Vendor_idLabel1 = New System.Windows.Forms.Label()
        Me.CounterLabel1 = New System.Windows.Forms.Label()
        Me.FreightTextBox = New System.Windows.Forms.TextBox()
        Me.SlipLabel1 = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.mutasiComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Mutasi_headerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Mutasi_headerTableAdapter = New SyriRia.syririaDataSetTableAdapters.mutasi_headerTableAdapter()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Transaction_idTextBox = New System.Windows.Forms.TextBox()
        Me.Pecah_slip2ComboBox = New System.Windows.Forms.ComboBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.freight_id_val = New System.Windows.Forms.TextBox()
        No_surattugasLabel = New System.Windows.Forms.Label()
        Vendor_nameLabel = New System.Windows.Forms.Label()
        Po_noLabel = New System.Windows.Forms.Label()
        Stockpile_nameLabel = New System.Windows.Forms.Label()
        Vehicle_noLabel = New System.Windows.Forms.Label()
        DriverLabel = New System.Windows.Forms.Label()
        Permit_noLabel = New System.Windows.Forms.Label()
        Transaction_dateLabel = New System.Windows.Forms.Label()
        Loading_dateLabel = New System.Windows.Forms.Label()
        Vehicle_nameLabel = New System.Windows.Forms.Label()
        Freight_codeLabel = New System.Windows.Forms.Label()
        Labor_nameLabel = New System.Windows.Forms.Label()
        Vendor_handling_codeLabel = New System.Windows.Forms.Label()
        Send_weightLabel = New System.Windows.Forms.Label()
        Bruto_weightLabel = New System.Windows.Forms.Label()
        Tarra_weightLabel = New System.Windows.Forms.Label()
        Netto_weightLabel = New System.Windows.Forms.Label()
        BlockLabel = New System.Windows.Forms.Label()
        Contract_noLabel = New System.Windows.Forms.Label()
        NotesLabel = New System.Windows.Forms.Label()
        Transaction_inLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Transaction_idLabel = New System.Windows.Forms.Label()
        Pecah_slip2Label = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        CType(Me.TrxDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrxBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SyririaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrxStockpileContractBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StockpileBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrxvehicleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrxsupplierfreightBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LaborBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Trxvendor_handlingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mutasi_headerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'No_surattugasLabel
        '
        No_surattugasLabel.AutoSize = True
        No_surattugasLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        No_surattugasLabel.Location = New System.Drawing.Point(356, 82)
        No_surattugasLabel.Name = "No_surattugasLabel"
        No_surattugasLabel.Size = New System.Drawing.Size(144, 25)
        No_surattugasLabel.TabIndex = 1
        No_surattugasLabel.Text = "No.surat tugas:"
        '
        'Vendor_nameLabel
        '
        Vendor_nameLabel.AutoSize = True
        Vendor_nameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Vendor_nameLabel.Location = New System.Drawing.Point(359, 158)
        Vendor_nameLabel.Name = "Vendor_nameLabel"
        Vendor_nameLabel.Size = New System.Drawing.Size(136, 25)
        Vendor_nameLabel.TabIndex = 3
        Vendor_nameLabel.Text = "Vendor name:"
        '
        'Po_noLabel
        '
        Po_noLabel.AutoSize = True
        Po_noLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Po_noLabel.Location = New System.Drawing.Point(359, 196)
        Po_noLabel.Name = "Po_noLabel"
        Po_noLabel.Size = New System.Drawing.Size(74, 25)
        Po_noLabel.TabIndex = 5
        Po_noLabel.Text = "PO no:"
        '
        'Stockpile_nameLabel
        '
        Stockpile_nameLabel.AutoSize = True
        Stockpile_nameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Stockpile_nameLabel.Location = New System.Drawing.Point(356, 119)
        Stockpile_nameLabel.Name = "Stockpile_nameLabel"
        Stockpile_nameLabel.Size = New System.Drawing.Size(152, 25)
        Stockpile_nameLabel.TabIndex = 9
        Stockpile_nameLabel.Text = "Stockpile name:"
        '
        'Vehicle_noLabel
        '
        Vehicle_noLabel.AutoSize = True
        Vehicle_noLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Vehicle_noLabel.Location = New System.Drawing.Point(359, 274)
        Vehicle_noLabel.Name = "Vehicle_noLabel"
        Vehicle_noLabel.Size = New System.Drawing.Size(110, 25)
        Vehicle_noLabel.TabIndex = 13
        Vehicle_noLabel.Text = "Vehicle no:"
        '
        'DriverLabel
        '
        DriverLabel.AutoSize = True
        DriverLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DriverLabel.Location = New System.Drawing.Point(359, 310)
        DriverLabel.Name = "DriverLabel"
        DriverLabel.Size = New System.Drawing.Size(69, 25)
        DriverLabel.TabIndex = 15
        DriverLabel.Text = "Driver:"
        '
        'Permit_noLabel
        '
        Permit_noLabel.AutoSize = True
        Permit_noLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Permit_noLabel.Location = New System.Drawing.Point(356, 347)
        Permit_noLabel.Name = "Permit_noLabel"
        Permit_noLabel.Size = New System.Drawing.Size(168, 25)
        Permit_noLabel.TabIndex = 17
        Permit_noLabel.Text = "Delivery notes no:"
        '
        'Transaction_dateLabel
        '
        Transaction_dateLabel.AutoSize = True
        Transaction_dateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Transaction_dateLabel.Location = New System.Drawing.Point(1053, 82)
        Transaction_dateLabel.Name = "Transaction_dateLabel"
        Transaction_dateLabel.Size = New System.Drawing.Size(164, 25)
        Transaction_dateLabel.TabIndex = 19
        Transaction_dateLabel.Text = "Transaction date:"
        '
        'Loading_dateLabel
        '
        Loading_dateLabel.AutoSize = True
        Loading_dateLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Loading_dateLabel.Location = New System.Drawing.Point(1053, 121)
        Loading_dateLabel.Name = "Loading_dateLabel"
        Loading_dateLabel.Size = New System.Drawing.Size(131, 25)
        Loading_dateLabel.TabIndex = 21
        Loading_dateLabel.Text = "Loading date:"
        '
        'Vehicle_nameLabel
        '
        Vehicle_nameLabel.AutoSize = True
        Vehicle_nameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Vehicle_nameLabel.Location = New System.Drawing.Point(1053, 155)
        Vehicle_nameLabel.Name = "Vehicle_nameLabel"
        Vehicle_nameLabel.Size = New System.Drawing.Size(83, 25)
        Vehicle_nameLabel.TabIndex = 23
        Vehicle_nameLabel.Text = "Vehicle:"
        '
        'Freight_codeLabel
        '
        Freight_codeLabel.AutoSize = True
        Freight_codeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Freight_codeLabel.Location = New System.Drawing.Point(1053, 238)
        Freight_codeLabel.Name = "Freight_codeLabel"
        Freight_codeLabel.Size = New System.Drawing.Size(155, 25)
        Freight_codeLabel.TabIndex = 25
        Freight_codeLabel.Text = "Supplier Freight:"
        '
        'Labor_nameLabel
        '
        Labor_nameLabel.AutoSize = True
        Labor_nameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Labor_nameLabel.Location = New System.Drawing.Point(1053, 313)
        Labor_nameLabel.Name = "Labor_nameLabel"
        Labor_nameLabel.Size = New System.Drawing.Size(106, 25)
        Labor_nameLabel.TabIndex = 27
        Labor_nameLabel.Text = "Unloading:"
        '
        'Vendor_handling_codeLabel
        '
        Vendor_handling_codeLabel.AutoSize = True
        Vendor_handling_codeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Vendor_handling_codeLabel.Location = New System.Drawing.Point(1053, 354)
        Vendor_handling_codeLabel.Name = "Vendor_handling_codeLabel"
        Vendor_handling_codeLabel.Size = New System.Drawing.Size(133, 25)
        Vendor_handling_codeLabel.TabIndex = 29
        Vendor_handling_codeLabel.Text = "Handling Org:"
        '
        'Send_weightLabel
        '
        Send_weightLabel.AutoSize = True
        Send_weightLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Send_weightLabel.Location = New System.Drawing.Point(356, 382)
        Send_weightLabel.Name = "Send_weightLabel"
        Send_weightLabel.Size = New System.Drawing.Size(126, 25)
        Send_weightLabel.TabIndex = 31
        Send_weightLabel.Text = "Send weight:"
        '
        'Bruto_weightLabel
        '
        Bruto_weightLabel.AutoSize = True
        Bruto_weightLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Bruto_weightLabel.Location = New System.Drawing.Point(359, 420)
        Bruto_weightLabel.Name = "Bruto_weightLabel"
        Bruto_weightLabel.Size = New System.Drawing.Size(125, 25)
        Bruto_weightLabel.TabIndex = 33
        Bruto_weightLabel.Text = "Bruto weight:"
        '
        'Tarra_weightLabel
        '
        Tarra_weightLabel.AutoSize = True
        Tarra_weightLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Tarra_weightLabel.Location = New System.Drawing.Point(359, 457)
        Tarra_weightLabel.Name = "Tarra_weightLabel"
        Tarra_weightLabel.Size = New System.Drawing.Size(126, 25)
        Tarra_weightLabel.TabIndex = 35
        Tarra_weightLabel.Text = "Tarra weight:"
        '
        'Netto_weightLabel
        '
        Netto_weightLabel.AutoSize = True
        Netto_weightLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Netto_weightLabel.Location = New System.Drawing.Point(359, 494)
        Netto_weightLabel.Name = "Netto_weightLabel"
        Netto_weightLabel.Size = New System.Drawing.Size(125, 25)
        Netto_weightLabel.TabIndex = 37
        Netto_weightLabel.Text = "Netto weight:"
        '
        'BlockLabel
        '
        BlockLabel.AutoSize = True
        BlockLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BlockLabel.Location = New System.Drawing.Point(1053, 389)
        BlockLabel.Name = "BlockLabel"
        BlockLabel.Size = New System.Drawing.Size(66, 25)
        BlockLabel.TabIndex = 39
        BlockLabel.Text = "Block:"
        '
        'Contract_noLabel
        '
        Contract_noLabel.AutoSize = True
        Contract_noLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Contract_noLabel.Location = New System.Drawing.Point(359, 238)
        Contract_noLabel.Name = "Contract_noLabel"
        Contract_noLabel.Size = New System.Drawing.Size(119, 25)
        Contract_noLabel.TabIndex = 45
        Contract_noLabel.Text = "Contract no:"
        '
        'NotesLabel
        '
        NotesLabel.AutoSize = True
        NotesLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NotesLabel.Location = New System.Drawing.Point(11, 615)
        NotesLabel.Name = "NotesLabel"
        NotesLabel.Size = New System.Drawing.Size(66, 25)
        NotesLabel.TabIndex = 48
        NotesLabel.Text = "notes:"
        '
        'Transaction_inLabel
        '
        Transaction_inLabel.AutoSize = True
        Transaction_inLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Transaction_inLabel.Location = New System.Drawing.Point(1053, 437)
        Transaction_inLabel.Name = "Transaction_inLabel"
        Transaction_inLabel.Size = New System.Drawing.Size(33, 25)
        Transaction_inLabel.TabIndex = 51
        Transaction_inLabel.Text = "in:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(359, 526)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(76, 25)
        Label2.TabIndex = 79
        Label2.Text = "Mutasi:"
        '
        'Transaction_idLabel
        '
        Transaction_idLabel.AutoSize = True
        Transaction_idLabel.Location = New System.Drawing.Point(13, 560)
        Transaction_idLabel.Name = "Transaction_idLabel"
        Transaction_idLabel.Size = New System.Drawing.Size(97, 17)
        Transaction_idLabel.TabIndex = 84
        Transaction_idLabel.Text = "transaction id:"
        '
        'Pecah_slip2Label
        '
        Pecah_slip2Label.AutoSize = True
        Pecah_slip2Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Pecah_slip2Label.Location = New System.Drawing.Point(356, 566)
        Pecah_slip2Label.Name = "Pecah_slip2Label"
        Pecah_slip2Label.Size = New System.Drawing.Size(106, 25)
        Pecah_slip2Label.TabIndex = 85
        Pecah_slip2Label.Text = "pecah slip:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(13, 581)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(46, 17)
        Label3.TabIndex = 90
        Label3.Text = "fc_id :"
        '
        'TrxDataGridView
        '
        Me.TrxDataGridView.AllowUserToAddRows = False
        Me.TrxDataGridView.AllowUserToDeleteRows = False
        Me.TrxDataGridView.AutoGenerateColumns = False
        Me.TrxDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.TrxDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.TrxDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TrxDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn10, Me.vehicle_name, Me.block})
        Me.TrxDataGridView.DataSource = Me.TrxBindingSource
        Me.TrxDataGridView.Location = New System.Drawing.Point(11, 46)
        Me.TrxDataGridView.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TrxDataGridView.Name = "TrxDataGridView"
        Me.TrxDataGridView.ReadOnly = True
        Me.TrxDataGridView.RowTemplate.Height = 28
        Me.TrxDataGridView.Size = New System.Drawing.Size(340, 506)
        Me.TrxDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "transaction_id"
        Me.DataGridViewTextBoxColumn1.HeaderText = "id"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 44
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "vehicle_no"
        Me.DataGridViewTextBoxColumn10.HeaderText = "No Polisi"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 88
        '
        'vehicle_name
        '
        Me.vehicle_name.DataPropertyName = "vehicle_name"
        Me.vehicle_name.HeaderText = "vehicle"
        Me.vehicle_name.Name = "vehicle_name"
        Me.vehicle_name.ReadOnly = True
        Me.vehicle_name.Width = 77
        '
        'block
        '
        Me.block.DataPropertyName = "block"
        Me.block.HeaderText = "block"
        Me.block.Name = "block"
        Me.block.ReadOnly = True
        Me.block.Width = 66
        '
        'TrxBindingSource
        '
        Me.TrxBindingSource.DataMember = "trx"
        Me.TrxBindingSource.DataSource = Me.SyririaDataSet
        '
        'SyririaDataSet
        '
        Me.SyririaDataSet.DataSetName = "syririaDataSet"
        Me.SyririaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'No_surattugasTextBox
        '
        Me.No_surattugasTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "no_surattugas", True))
        Me.No_surattugasTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.No_surattugasTextBox.Location = New System.Drawing.Point(546, 78)
        Me.No_surattugasTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.No_surattugasTextBox.Name = "No_surattugasTextBox"
        Me.No_surattugasTextBox.ReadOnly = True
        Me.No_surattugasTextBox.Size = New System.Drawing.Size(470, 30)
        Me.No_surattugasTextBox.TabIndex = 2
        '
        'VendorBindingSource
        '
        Me.VendorBindingSource.DataMember = "vendor"
        Me.VendorBindingSource.DataSource = Me.SyririaDataSet
        '
        'Po_noComboBox
        '
        Me.Po_noComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Po_noComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "po_no", True))
        Me.Po_noComboBox.DataSource = Me.TrxStockpileContractBindingSource
        Me.Po_noComboBox.DisplayMember = "po_no"
        Me.Po_noComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Po_noComboBox.FormattingEnabled = True
        Me.Po_noComboBox.Location = New System.Drawing.Point(546, 194)
        Me.Po_noComboBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Po_noComboBox.Name = "Po_noComboBox"
        Me.Po_noComboBox.Size = New System.Drawing.Size(379, 33)
        Me.Po_noComboBox.TabIndex = 6
        Me.Po_noComboBox.ValueMember = "stockpile_contract_id"
        '
        'TrxStockpileContractBindingSource
        '
        Me.TrxStockpileContractBindingSource.DataMember = "trxStockpileContract"
        Me.TrxStockpileContractBindingSource.DataSource = Me.SyririaDataSet
        '
        'Stockpile_nameComboBox
        '
        Me.Stockpile_nameComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Stockpile_nameComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "stockpile_name", True))
        Me.Stockpile_nameComboBox.DataSource = Me.StockpileBindingSource
        Me.Stockpile_nameComboBox.DisplayMember = "stockpile_name"
        Me.Stockpile_nameComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stockpile_nameComboBox.FormattingEnabled = True
        Me.Stockpile_nameComboBox.Location = New System.Drawing.Point(546, 117)
        Me.Stockpile_nameComboBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Stockpile_nameComboBox.Name = "Stockpile_nameComboBox"
        Me.Stockpile_nameComboBox.Size = New System.Drawing.Size(470, 33)
        Me.Stockpile_nameComboBox.TabIndex = 10
        Me.Stockpile_nameComboBox.ValueMember = "stockpile_id"
        '
        'StockpileBindingSource
        '
        Me.StockpileBindingSource.DataMember = "stockpile"
        Me.StockpileBindingSource.DataSource = Me.SyririaDataSet
        '
        'Vehicle_noTextBox
        '
        Me.Vehicle_noTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "vehicle_no", True))
        Me.Vehicle_noTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vehicle_noTextBox.Location = New System.Drawing.Point(546, 270)
        Me.Vehicle_noTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Vehicle_noTextBox.Name = "Vehicle_noTextBox"
        Me.Vehicle_noTextBox.Size = New System.Drawing.Size(468, 30)
        Me.Vehicle_noTextBox.TabIndex = 14
        '
        'DriverTextBox
        '
        Me.DriverTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "driver", True))
        Me.DriverTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DriverTextBox.Location = New System.Drawing.Point(546, 306)
        Me.DriverTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DriverTextBox.Name = "DriverTextBox"
        Me.DriverTextBox.Size = New System.Drawing.Size(470, 30)
        Me.DriverTextBox.TabIndex = 15
        '
        'Permit_noTextBox
        '
        Me.Permit_noTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "permit_no", True))
        Me.Permit_noTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Permit_noTextBox.Location = New System.Drawing.Point(546, 345)
        Me.Permit_noTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Permit_noTextBox.Name = "Permit_noTextBox"
        Me.Permit_noTextBox.Size = New System.Drawing.Size(470, 30)
        Me.Permit_noTextBox.TabIndex = 16
        '
        'Transaction_dateDateTimePicker
        '
        Me.Transaction_dateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TrxBindingSource, "transaction_date", True))
        Me.Transaction_dateDateTimePicker.Enabled = False
        Me.Transaction_dateDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Transaction_dateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Transaction_dateDateTimePicker.Location = New System.Drawing.Point(1237, 78)
        Me.Transaction_dateDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Transaction_dateDateTimePicker.Name = "Transaction_dateDateTimePicker"
        Me.Transaction_dateDateTimePicker.Size = New System.Drawing.Size(406, 30)
        Me.Transaction_dateDateTimePicker.TabIndex = 20
        '
        'Loading_dateDateTimePicker
        '
        Me.Loading_dateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TrxBindingSource, "loading_date", True))
        Me.Loading_dateDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loading_dateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Loading_dateDateTimePicker.Location = New System.Drawing.Point(1237, 116)
        Me.Loading_dateDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Loading_dateDateTimePicker.Name = "Loading_dateDateTimePicker"
        Me.Loading_dateDateTimePicker.Size = New System.Drawing.Size(406, 30)
        Me.Loading_dateDateTimePicker.TabIndex = 22
        '
        'TrxvehicleBindingSource
        '
        Me.TrxvehicleBindingSource.DataMember = "trxvehicle"
        Me.TrxvehicleBindingSource.DataSource = Me.SyririaDataSet
        '
        'Freight_codeComboBox
        '
        Me.Freight_codeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Freight_codeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "freight_code", True))
        Me.Freight_codeComboBox.DataSource = Me.TrxsupplierfreightBindingSource
        Me.Freight_codeComboBox.DisplayMember = "freight_code"
        Me.Freight_codeComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Freight_codeComboBox.FormattingEnabled = True
        Me.Freight_codeComboBox.Location = New System.Drawing.Point(1237, 233)
        Me.Freight_codeComboBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Freight_codeComboBox.Name = "Freight_codeComboBox"
        Me.Freight_codeComboBox.Size = New System.Drawing.Size(304, 33)
        Me.Freight_codeComboBox.TabIndex = 26
        Me.Freight_codeComboBox.ValueMember = "freight_cost_id"
        '
        'TrxsupplierfreightBindingSource
        '
        Me.TrxsupplierfreightBindingSource.DataMember = "trxsupplierfreight"
        Me.TrxsupplierfreightBindingSource.DataSource = Me.SyririaDataSet
        '
        'Labor_nameComboBox
        '
        Me.Labor_nameComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Labor_nameComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "labor_name", True))
        Me.Labor_nameComboBox.DataSource = Me.LaborBindingSource
        Me.Labor_nameComboBox.DisplayMember = "labor_name"
        Me.Labor_nameComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labor_nameComboBox.FormattingEnabled = True
        Me.Labor_nameComboBox.Location = New System.Drawing.Point(1237, 310)
        Me.Labor_nameComboBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Labor_nameComboBox.Name = "Labor_nameComboBox"
        Me.Labor_nameComboBox.Size = New System.Drawing.Size(406, 33)
        Me.Labor_nameComboBox.TabIndex = 28
        Me.Labor_nameComboBox.ValueMember = "labor_id"
        '
        'LaborBindingSource
        '
        Me.LaborBindingSource.DataMember = "labor"
        Me.LaborBindingSource.DataSource = Me.SyririaDataSet
        '
        'Vendor_handling_codeComboBox
        '
        Me.Vendor_handling_codeComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Vendor_handling_codeComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "vendor_handling_code", True))
        Me.Vendor_handling_codeComboBox.DataSource = Me.Trxvendor_handlingBindingSource
        Me.Vendor_handling_codeComboBox.DisplayMember = "vendor_handling_code"
        Me.Vendor_handling_codeComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vendor_handling_codeComboBox.FormattingEnabled = True
        Me.Vendor_handling_codeComboBox.Location = New System.Drawing.Point(1237, 350)
        Me.Vendor_handling_codeComboBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Vendor_handling_codeComboBox.Name = "Vendor_handling_codeComboBox"
        Me.Vendor_handling_codeComboBox.Size = New System.Drawing.Size(406, 33)
        Me.Vendor_handling_codeComboBox.TabIndex = 30
        Me.Vendor_handling_codeComboBox.ValueMember = "handling_cost_id"
        '
        'Trxvendor_handlingBindingSource
        '
        Me.Trxvendor_handlingBindingSource.DataMember = "trxvendor_handling"
        Me.Trxvendor_handlingBindingSource.DataSource = Me.SyririaDataSet
        '
        'Send_weightTextBox
        '
        Me.Send_weightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "send_weight", True))
        Me.Send_weightTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Send_weightTextBox.Location = New System.Drawing.Point(546, 382)
        Me.Send_weightTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Send_weightTextBox.Name = "Send_weightTextBox"
        Me.Send_weightTextBox.Size = New System.Drawing.Size(470, 30)
        Me.Send_weightTextBox.TabIndex = 17
        Me.Send_weightTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Bruto_weightTextBox
        '
        Me.Bruto_weightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "bruto_weight", True))
        Me.Bruto_weightTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bruto_weightTextBox.Location = New System.Drawing.Point(546, 418)
        Me.Bruto_weightTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Bruto_weightTextBox.Name = "Bruto_weightTextBox"
        Me.Bruto_weightTextBox.ReadOnly = True
        Me.Bruto_weightTextBox.Size = New System.Drawing.Size(470, 30)
        Me.Bruto_weightTextBox.TabIndex = 34
        Me.Bruto_weightTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tarra_weightTextBox
        '
        Me.Tarra_weightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "tarra_weight", True))
        Me.Tarra_weightTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tarra_weightTextBox.Location = New System.Drawing.Point(546, 455)
        Me.Tarra_weightTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Tarra_weightTextBox.Name = "Tarra_weightTextBox"
        Me.Tarra_weightTextBox.ReadOnly = True
        Me.Tarra_weightTextBox.Size = New System.Drawing.Size(470, 30)
        Me.Tarra_weightTextBox.TabIndex = 36
        Me.Tarra_weightTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Netto_weightTextBox
        '
        Me.Netto_weightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "netto_weight", True))
        Me.Netto_weightTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Netto_weightTextBox.Location = New System.Drawing.Point(546, 491)
        Me.Netto_weightTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Netto_weightTextBox.Name = "Netto_weightTextBox"
        Me.Netto_weightTextBox.ReadOnly = True
        Me.Netto_weightTextBox.Size = New System.Drawing.Size(470, 30)
        Me.Netto_weightTextBox.TabIndex = 38
        Me.Netto_weightTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BlockComboBox
        '
        Me.BlockComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "block", True))
        Me.BlockComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BlockComboBox.FormattingEnabled = True
        Me.BlockComboBox.Items.AddRange(New Object() {"NONE", "A", "B", "C", "D", "E", "F", "G"})
        Me.BlockComboBox.Location = New System.Drawing.Point(1237, 386)
        Me.BlockComboBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BlockComboBox.Name = "BlockComboBox"
        Me.BlockComboBox.Size = New System.Drawing.Size(276, 33)
        Me.BlockComboBox.TabIndex = 40
        '
        'TimbangTextBox
        '
        Me.TimbangTextBox.BackColor = System.Drawing.Color.Lime
        Me.TimbangTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimbangTextBox.ForeColor = System.Drawing.Color.Black
        Me.TimbangTextBox.Location = New System.Drawing.Point(1180, 459)
        Me.TimbangTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TimbangTextBox.Name = "TimbangTextBox"
        Me.TimbangTextBox.Size = New System.Drawing.Size(463, 57)
        Me.TimbangTextBox.TabIndex = 41
        Me.TimbangTextBox.Text = "0"
        Me.TimbangTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Enabled = False
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(1276, 786)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(366, 54)
        Me.Button1.TabIndex = 42
        Me.Button1.Text = "Submit"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(364, 10)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(328, 62)
        Me.Button2.TabIndex = 43
        Me.Button2.Text = "Surat Tugas"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(1059, 10)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(584, 62)
        Me.Button3.TabIndex = 44
        Me.Button3.Text = "New"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TrxTableAdapter
        '
        Me.TrxTableAdapter.ClearBeforeFill = True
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
        'VendorTableAdapter
        '
        Me.VendorTableAdapter.ClearBeforeFill = True
        '
        'txtvehicleNo
        '
        Me.txtvehicleNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtvehicleNo.Location = New System.Drawing.Point(11, 10)
        Me.txtvehicleNo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtvehicleNo.Name = "txtvehicleNo"
        Me.txtvehicleNo.Size = New System.Drawing.Size(256, 34)
        Me.txtvehicleNo.TabIndex = 45
        '
        'StockpileTableAdapter
        '
        Me.StockpileTableAdapter.ClearBeforeFill = True
        '
        'Contract_noTextBox
        '
        Me.Contract_noTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "contract_no", True))
        Me.Contract_noTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Contract_noTextBox.Location = New System.Drawing.Point(546, 233)
        Me.Contract_noTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Contract_noTextBox.Name = "Contract_noTextBox"
        Me.Contract_noTextBox.ReadOnly = True
        Me.Contract_noTextBox.Size = New System.Drawing.Size(468, 30)
        Me.Contract_noTextBox.TabIndex = 46
        '
        'TrxStockpileContractTableAdapter
        '
        Me.TrxStockpileContractTableAdapter.ClearBeforeFill = True
        '
        'TrxvehicleTableAdapter
        '
        Me.TrxvehicleTableAdapter.ClearBeforeFill = True
        '
        'TrxsupplierfreightTableAdapter
        '
        Me.TrxsupplierfreightTableAdapter.ClearBeforeFill = True
        '
        'LaborTableAdapter
        '
        Me.LaborTableAdapter.ClearBeforeFill = True
        '
        'Trxvendor_handlingTableAdapter
        '
        Me.Trxvendor_handlingTableAdapter.ClearBeforeFill = True
        '
        'NotesTextBox
        '
        Me.NotesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "notes", True))
        Me.NotesTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NotesTextBox.Location = New System.Drawing.Point(85, 618)
        Me.NotesTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.NotesTextBox.Multiline = True
        Me.NotesTextBox.Name = "NotesTextBox"
        Me.NotesTextBox.Size = New System.Drawing.Size(657, 159)
        Me.NotesTextBox.TabIndex = 49
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(272, 10)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(67, 30)
        Me.Button4.TabIndex = 50
        Me.Button4.Text = "Search"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(931, 202)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(102, 21)
        Me.CheckBox1.TabIndex = 51
        Me.CheckBox1.Text = "Without PO"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'SerialPort1
        '
        Me.SerialPort1.DataBits = 7
        Me.SerialPort1.Parity = System.IO.Ports.Parity.Even
        '
        'Transaction_inDateTimePicker
        '
        Me.Transaction_inDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TrxBindingSource, "transaction_in", True))
        Me.Transaction_inDateTimePicker.Enabled = False
        Me.Transaction_inDateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Transaction_inDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.Transaction_inDateTimePicker.Location = New System.Drawing.Point(1237, 422)
        Me.Transaction_inDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Transaction_inDateTimePicker.Name = "Transaction_inDateTimePicker"
        Me.Transaction_inDateTimePicker.ShowUpDown = True
        Me.Transaction_inDateTimePicker.Size = New System.Drawing.Size(406, 30)
        Me.Transaction_inDateTimePicker.TabIndex = 52
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(947, 810)
        Me.Button5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(67, 18)
        Me.Button5.TabIndex = 54
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'Freight_cost_idLabel1
        '
        Me.Freight_cost_idLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "freight_cost_id", True))
        Me.Freight_cost_idLabel1.ForeColor = System.Drawing.SystemColors.Control
        Me.Freight_cost_idLabel1.Location = New System.Drawing.Point(396, 780)
        Me.Freight_cost_idLabel1.Name = "Freight_cost_idLabel1"
        Me.Freight_cost_idLabel1.Size = New System.Drawing.Size(89, 18)
        Me.Freight_cost_idLabel1.TabIndex = 55
        Me.Freight_cost_idLabel1.Text = "Label1"
        '
        'Unloading_cost_idLabel1
        '
        Me.Unloading_cost_idLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "stockpile_contract_id", True))
        Me.Unloading_cost_idLabel1.ForeColor = System.Drawing.SystemColors.Control
        Me.Unloading_cost_idLabel1.Location = New System.Drawing.Point(396, 800)
        Me.Unloading_cost_idLabel1.Name = "Unloading_cost_idLabel1"
        Me.Unloading_cost_idLabel1.Size = New System.Drawing.Size(89, 18)
        Me.Unloading_cost_idLabel1.TabIndex = 57
        Me.Unloading_cost_idLabel1.Text = "Label1"
        '
        'Handling_cost_idLabel1
        '
        Me.Handling_cost_idLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "handling_cost_id", True))
        Me.Handling_cost_idLabel1.ForeColor = System.Drawing.SystemColors.Control
        Me.Handling_cost_idLabel1.Location = New System.Drawing.Point(396, 818)
        Me.Handling_cost_idLabel1.Name = "Handling_cost_idLabel1"
        Me.Handling_cost_idLabel1.Size = New System.Drawing.Size(89, 18)
        Me.Handling_cost_idLabel1.TabIndex = 59
        Me.Handling_cost_idLabel1.Text = ""
        '
        'Labor_idLabel1
        '
        Me.Labor_idLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "labor_id", True))
        Me.Labor_idLabel1.ForeColor = System.Drawing.SystemColors.Control
        Me.Labor_idLabel1.Location = New System.Drawing.Point(619, 816)
        Me.Labor_idLabel1.Name = "Labor_idLabel1"
        Me.Labor_idLabel1.Size = New System.Drawing.Size(89, 18)
        Me.Labor_idLabel1.TabIndex = 63
        Me.Labor_idLabel1.Text = ""
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(1045, 459)
        Me.Button6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(130, 53)
        Me.Button6.TabIndex = 66
        Me.Button6.Text = "Get"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(835, 806)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(89, 22)
        Me.TextBox2.TabIndex = 67
        Me.TextBox2.Visible = False
        '
        'Stockpile_contract_idLabel1
        '
        Me.Stockpile_contract_idLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "stockpile_contract_id", True))
        Me.Stockpile_contract_idLabel1.ForeColor = System.Drawing.SystemColors.Control
        Me.Stockpile_contract_idLabel1.Location = New System.Drawing.Point(619, 779)
        Me.Stockpile_contract_idLabel1.Name = "Stockpile_contract_idLabel1"
        Me.Stockpile_contract_idLabel1.Size = New System.Drawing.Size(89, 18)
        Me.Stockpile_contract_idLabel1.TabIndex = 68
        Me.Stockpile_contract_idLabel1.Text = "Label1"
        '
        'Vendor_nameTextBox
        '
        Me.Vendor_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "vendor_name", True))
        Me.Vendor_nameTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vendor_nameTextBox.Location = New System.Drawing.Point(546, 155)
        Me.Vendor_nameTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Vendor_nameTextBox.Name = "Vendor_nameTextBox"
        Me.Vendor_nameTextBox.ReadOnly = True
        Me.Vendor_nameTextBox.Size = New System.Drawing.Size(379, 30)
        Me.Vendor_nameTextBox.TabIndex = 69
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(930, 155)
        Me.Button7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(84, 28)
        Me.Button7.TabIndex = 70
        Me.Button7.Text = "Search"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(770, 809)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 17)
        Me.Label1.TabIndex = 71
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'Vehicle_nameComboBox
        '
        Me.Vehicle_nameComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "vehicle_name", True))
        Me.Vehicle_nameComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TrxBindingSource, "unloading_cost_id", True))
        Me.Vehicle_nameComboBox.DataSource = Me.TrxvehicleBindingSource
        Me.Vehicle_nameComboBox.DisplayMember = "vehicle_name"
        Me.Vehicle_nameComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vehicle_nameComboBox.FormattingEnabled = True
        Me.Vehicle_nameComboBox.Location = New System.Drawing.Point(1237, 153)
        Me.Vehicle_nameComboBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Vehicle_nameComboBox.Name = "Vehicle_nameComboBox"
        Me.Vehicle_nameComboBox.Size = New System.Drawing.Size(406, 33)
        Me.Vehicle_nameComboBox.TabIndex = 72
        Me.Vehicle_nameComboBox.ValueMember = "unloading_cost_id"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(1548, 238)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(126, 21)
        Me.CheckBox2.TabIndex = 73
        Me.CheckBox2.Text = "Without Freight"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Stockpile_idLabel1
        '
        Me.Stockpile_idLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "stockpile_id", True))
        Me.Stockpile_idLabel1.ForeColor = System.Drawing.SystemColors.Control
        Me.Stockpile_idLabel1.Location = New System.Drawing.Point(619, 798)
        Me.Stockpile_idLabel1.Name = "Stockpile_idLabel1"
        Me.Stockpile_idLabel1.Size = New System.Drawing.Size(89, 18)
        Me.Stockpile_idLabel1.TabIndex = 74
        Me.Stockpile_idLabel1.Text = "Label2"
        '
        'Vendor_idLabel1
        '
        Me.Vendor_idLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "vendor_id", True))
        Me.Vendor_idLabel1.ForeColor = System.Drawing.SystemColors.Control
        Me.Vendor_idLabel1.Location = New System.Drawing.Point(389, 798)
        Me.Vendor_idLabel1.Name = "Vendor_idLabel1"
        Me.Vendor_idLabel1.Size = New System.Drawing.Size(89, 18)
        Me.Vendor_idLabel1.TabIndex = 75
        Me.Vendor_idLabel1.Text = "Label2"
        '
        'CounterLabel1
        '
        Me.CounterLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "counter", True))
        Me.CounterLabel1.ForeColor = System.Drawing.SystemColors.Control
        Me.CounterLabel1.Location = New System.Drawing.Point(389, 779)
        Me.CounterLabel1.Name = "CounterLabel1"
        Me.CounterLabel1.Size = New System.Drawing.Size(89, 18)
        Me.CounterLabel1.TabIndex = 76
        Me.CounterLabel1.Text = "Label2"
        '
        'FreightTextBox
        '
        Me.FreightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "freight_supplier", True))
        Me.FreightTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FreightTextBox.Location = New System.Drawing.Point(1237, 270)
        Me.FreightTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.FreightTextBox.Name = "FreightTextBox"
        Me.FreightTextBox.Size = New System.Drawing.Size(406, 30)
        Me.FreightTextBox.TabIndex = 77
        '
        'SlipLabel1
        '
        Me.SlipLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "slip", True))
        Me.SlipLabel1.ForeColor = System.Drawing.SystemColors.Control
        Me.SlipLabel1.Location = New System.Drawing.Point(389, 816)
        Me.SlipLabel1.Name = "SlipLabel1"
        Me.SlipLabel1.Size = New System.Drawing.Size(89, 18)
        Me.SlipLabel1.TabIndex = 78
        Me.SlipLabel1.Text = "Label2"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(1019, 537)
        Me.CheckBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(123, 21)
        Me.CheckBox3.TabIndex = 81
        Me.CheckBox3.Text = "Without Mutasi"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'mutasiComboBox1
        '
        Me.mutasiComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.mutasiComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "po_no", True))
        Me.mutasiComboBox1.DataSource = Me.Mutasi_headerBindingSource
        Me.mutasiComboBox1.DisplayMember = "kode"
        Me.mutasiComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mutasiComboBox1.FormattingEnabled = True
        Me.mutasiComboBox1.Location = New System.Drawing.Point(546, 526)
        Me.mutasiComboBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.mutasiComboBox1.Name = "mutasiComboBox1"
        Me.mutasiComboBox1.Size = New System.Drawing.Size(470, 33)
        Me.mutasiComboBox1.TabIndex = 80
        Me.mutasiComboBox1.ValueMember = "mutasi_header_id"
        '
        'Mutasi_headerBindingSource
        '
        Me.Mutasi_headerBindingSource.DataMember = "mutasi_header"
        Me.Mutasi_headerBindingSource.DataSource = Me.SyririaDataSet
        '
        'Mutasi_headerTableAdapter
        '
        Me.Mutasi_headerTableAdapter.ClearBeforeFill = True
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(699, 10)
        Me.Button9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(315, 62)
        Me.Button9.TabIndex = 83
        Me.Button9.Text = "Tiket Antrian"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Transaction_idTextBox
        '
        Me.Transaction_idTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "transaction_id", True))
        Me.Transaction_idTextBox.Location = New System.Drawing.Point(116, 558)
        Me.Transaction_idTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Transaction_idTextBox.Name = "Transaction_idTextBox"
        Me.Transaction_idTextBox.ReadOnly = True
        Me.Transaction_idTextBox.Size = New System.Drawing.Size(100, 22)
        Me.Transaction_idTextBox.TabIndex = 85
        '
        'Pecah_slip2ComboBox
        '
        Me.Pecah_slip2ComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "pecah_slip2", True))
        Me.Pecah_slip2ComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pecah_slip2ComboBox.FormattingEnabled = True
        Me.Pecah_slip2ComboBox.Items.AddRange(New Object() {"No", "Yes"})
        Me.Pecah_slip2ComboBox.Location = New System.Drawing.Point(546, 562)
        Me.Pecah_slip2ComboBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Pecah_slip2ComboBox.Name = "Pecah_slip2ComboBox"
        Me.Pecah_slip2ComboBox.Size = New System.Drawing.Size(199, 33)
        Me.Pecah_slip2ComboBox.TabIndex = 86
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.TrxBindingSource, "pic", True) With {.FormattingEnabled = True})
        Me.PictureBox1.Location = New System.Drawing.Point(1180, 517)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(463, 256)
        Me.PictureBox1.TabIndex = 87
        Me.PictureBox1.TabStop = False
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(1045, 604)
        Me.Button8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(128, 66)
        Me.Button8.TabIndex = 88
        Me.Button8.Text = "Foto DO"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(749, 618)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(291, 158)
        Me.PictureBox2.TabIndex = 89
        Me.PictureBox2.TabStop = False
        '
        'freight_id_val
        '
        Me.freight_id_val.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "transaction_id", True))
        Me.freight_id_val.CausesValidation = False
        Me.freight_id_val.Location = New System.Drawing.Point(116, 592)
        Me.freight_id_val.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.freight_id_val.Name = "freight_id_val"
        Me.freight_id_val.ReadOnly = True
        Me.freight_id_val.Size = New System.Drawing.Size(100, 22)
        Me.freight_id_val.TabIndex = 91
        '
        'Timbang
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1709, 840)
        Me.Controls.Add(Me.freight_id_val)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Pecah_slip2Label)
        Me.Controls.Add(Me.Pecah_slip2ComboBox)
        Me.Controls.Add(Transaction_idLabel)
        Me.Controls.Add(Me.Transaction_idTextBox)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.mutasiComboBox1)
        Me.Controls.Add(Me.SlipLabel1)
        Me.Controls.Add(Me.FreightTextBox)
        Me.Controls.Add(Me.CounterLabel1)
        Me.Controls.Add(Me.Vendor_idLabel1)
        Me.Controls.Add(Me.Stockpile_idLabel1)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.Vehicle_nameComboBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Vendor_nameTextBox)
        Me.Controls.Add(Me.Stockpile_contract_idLabel1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Labor_idLabel1)
        Me.Controls.Add(Me.Handling_cost_idLabel1)
        Me.Controls.Add(Me.Unloading_cost_idLabel1)
        Me.Controls.Add(Me.Freight_cost_idLabel1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Transaction_inLabel)
        Me.Controls.Add(Me.Transaction_inDateTimePicker)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(NotesLabel)
        Me.Controls.Add(Me.NotesTextBox)
        Me.Controls.Add(Contract_noLabel)
        Me.Controls.Add(Me.Contract_noTextBox)
        Me.Controls.Add(Me.txtvehicleNo)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TimbangTextBox)
        Me.Controls.Add(BlockLabel)
        Me.Controls.Add(Me.BlockComboBox)
        Me.Controls.Add(Netto_weightLabel)
        Me.Controls.Add(Me.Netto_weightTextBox)
        Me.Controls.Add(Tarra_weightLabel)
        Me.Controls.Add(Me.Tarra_weightTextBox)
        Me.Controls.Add(Bruto_weightLabel)
        Me.Controls.Add(Me.Bruto_weightTextBox)
        Me.Controls.Add(Send_weightLabel)
        Me.Controls.Add(Me.Send_weightTextBox)
        Me.Controls.Add(Vendor_handling_codeLabel)
        Me.Controls.Add(Me.Vendor_handling_codeComboBox)
        Me.Controls.Add(Labor_nameLabel)
        Me.Controls.Add(Me.Labor_nameComboBox)
        Me.Controls.Add(Freight_codeLabel)
        Me.Controls.Add(Me.Freight_codeComboBox)
        Me.Controls.Add(Vehicle_nameLabel)
        Me.Controls.Add(Loading_dateLabel)
        Me.Controls.Add(Me.Loading_dateDateTimePicker)
        Me.Controls.Add(Transaction_dateLabel)
        Me.Controls.Add(Me.Transaction_dateDateTimePicker)
        Me.Controls.Add(Permit_noLabel)
        Me.Controls.Add(Me.Permit_noTextBox)
        Me.Controls.Add(DriverLabel)
        Me.Controls.Add(Me.DriverTextBox)
        Me.Controls.Add(Vehicle_noLabel)
        Me.Controls.Add(Me.Vehicle_noTextBox)
        Me.Controls.Add(Stockpile_nameLabel)
        Me.Controls.Add(Me.Stockpile_nameComboBox)
        Me.Controls.Add(Po_noLabel)
        Me.Controls.Add(Me.Po_noComboBox)
        Me.Controls.Add(Vendor_nameLabel)
        Me.Controls.Add(No_surattugasLabel)
        Me.Controls.Add(Me.No_surattugasTextBox)
        Me.Controls.Add(Me.TrxDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "Timbang"
        Me.Text = "Timbang"
        CType(Me.TrxDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrxBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SyririaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrxStockpileContractBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StockpileBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrxvehicleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrxsupplierfreightBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LaborBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Trxvendor_handlingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mutasi_headerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
