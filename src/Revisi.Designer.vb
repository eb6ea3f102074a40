<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Revisi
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
        Dim SlipLabel As System.Windows.Forms.Label
        Dim Vendor_nameLabel As System.Windows.Forms.Label
        Dim Po_noLabel As System.Windows.Forms.Label
        Dim Contract_noLabel As System.Windows.Forms.Label
        Dim Vehicle_noLabel As System.Windows.Forms.Label
        Dim DriverLabel As System.Windows.Forms.Label
        Dim Send_weightLabel As System.Windows.Forms.Label
        Dim Bruto_weightLabel As System.Windows.Forms.Label
        Dim Tarra_weightLabel As System.Windows.Forms.Label
        Dim Netto_weightLabel As System.Windows.Forms.Label
        Dim ShrinkLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Me.SyririaDataSet = New SyriRia.syririaDataSet()
        Me.TrxBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TrxTableAdapter = New SyriRia.syririaDataSetTableAdapters.trxTableAdapter()
        Me.TableAdapterManager = New SyriRia.syririaDataSetTableAdapters.TableAdapterManager()
        Me.SlipLabel1 = New System.Windows.Forms.Label()
        Me.Vendor_nameTextBox = New System.Windows.Forms.TextBox()
        Me.Po_noComboBox = New System.Windows.Forms.ComboBox()
        Me.TrxStockpileContractBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Contract_noTextBox = New System.Windows.Forms.TextBox()
        Me.Vehicle_noTextBox = New System.Windows.Forms.TextBox()
        Me.DriverTextBox = New System.Windows.Forms.TextBox()
        Me.Send_weightTextBox = New System.Windows.Forms.TextBox()
        Me.Bruto_weightTextBox = New System.Windows.Forms.TextBox()
        Me.Tarra_weightTextBox = New System.Windows.Forms.TextBox()
        Me.Netto_weightTextBox = New System.Windows.Forms.TextBox()
        Me.ShrinkTextBox = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Stockpile_idLabel1 = New System.Windows.Forms.Label()
        Me.TrxStockpileContractTableAdapter = New SyriRia.syririaDataSetTableAdapters.trxStockpileContractTableAdapter()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        SlipLabel = New System.Windows.Forms.Label()
        Vendor_nameLabel = New System.Windows.Forms.Label()
        Po_noLabel = New System.Windows.Forms.Label()
        Contract_noLabel = New System.Windows.Forms.Label()
        Vehicle_noLabel = New System.Windows.Forms.Label()
        DriverLabel = New System.Windows.Forms.Label()
        Send_weightLabel = New System.Windows.Forms.Label()
        Bruto_weightLabel = New System.Windows.Forms.Label()
        Tarra_weightLabel = New System.Windows.Forms.Label()
        Netto_weightLabel = New System.Windows.Forms.Label()
        ShrinkLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.SyririaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrxBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrxStockpileContractBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SlipLabel
        '
        SlipLabel.AutoSize = True
        SlipLabel.Location = New System.Drawing.Point(14, 11)
        SlipLabel.Name = "SlipLabel"
        SlipLabel.Size = New System.Drawing.Size(36, 20)
        SlipLabel.TabIndex = 1
        SlipLabel.Text = "slip:"
        '
        'Vendor_nameLabel
        '
        Vendor_nameLabel.AutoSize = True
        Vendor_nameLabel.Location = New System.Drawing.Point(14, 40)
        Vendor_nameLabel.Name = "Vendor_nameLabel"
        Vendor_nameLabel.Size = New System.Drawing.Size(105, 20)
        Vendor_nameLabel.TabIndex = 2
        Vendor_nameLabel.Text = "vendor name:"
        '
        'Po_noLabel
        '
        Po_noLabel.AutoSize = True
        Po_noLabel.Location = New System.Drawing.Point(66, 75)
        Po_noLabel.Name = "Po_noLabel"
        Po_noLabel.Size = New System.Drawing.Size(53, 20)
        Po_noLabel.TabIndex = 4
        Po_noLabel.Text = "po no:"
        '
        'Contract_noLabel
        '
        Contract_noLabel.AutoSize = True
        Contract_noLabel.Location = New System.Drawing.Point(27, 112)
        Contract_noLabel.Name = "Contract_noLabel"
        Contract_noLabel.Size = New System.Drawing.Size(93, 20)
        Contract_noLabel.TabIndex = 6
        Contract_noLabel.Text = "contract no:"
        '
        'Vehicle_noLabel
        '
        Vehicle_noLabel.AutoSize = True
        Vehicle_noLabel.Location = New System.Drawing.Point(35, 148)
        Vehicle_noLabel.Name = "Vehicle_noLabel"
        Vehicle_noLabel.Size = New System.Drawing.Size(83, 20)
        Vehicle_noLabel.TabIndex = 8
        Vehicle_noLabel.Text = "vehicle no:"
        '
        'DriverLabel
        '
        DriverLabel.AutoSize = True
        DriverLabel.Location = New System.Drawing.Point(66, 182)
        DriverLabel.Name = "DriverLabel"
        DriverLabel.Size = New System.Drawing.Size(51, 20)
        DriverLabel.TabIndex = 10
        DriverLabel.Text = "driver:"
        '
        'Send_weightLabel
        '
        Send_weightLabel.AutoSize = True
        Send_weightLabel.Location = New System.Drawing.Point(22, 218)
        Send_weightLabel.Name = "Send_weightLabel"
        Send_weightLabel.Size = New System.Drawing.Size(98, 20)
        Send_weightLabel.TabIndex = 12
        Send_weightLabel.Text = "send weight:"
        '
        'Bruto_weightLabel
        '
        Bruto_weightLabel.AutoSize = True
        Bruto_weightLabel.Location = New System.Drawing.Point(20, 252)
        Bruto_weightLabel.Name = "Bruto_weightLabel"
        Bruto_weightLabel.Size = New System.Drawing.Size(100, 20)
        Bruto_weightLabel.TabIndex = 14
        Bruto_weightLabel.Text = "bruto weight:"
        '
        'Tarra_weightLabel
        '
        Tarra_weightLabel.AutoSize = True
        Tarra_weightLabel.Location = New System.Drawing.Point(24, 288)
        Tarra_weightLabel.Name = "Tarra_weightLabel"
        Tarra_weightLabel.Size = New System.Drawing.Size(96, 20)
        Tarra_weightLabel.TabIndex = 16
        Tarra_weightLabel.Text = "tarra weight:"
        '
        'Netto_weightLabel
        '
        Netto_weightLabel.AutoSize = True
        Netto_weightLabel.Location = New System.Drawing.Point(21, 322)
        Netto_weightLabel.Name = "Netto_weightLabel"
        Netto_weightLabel.Size = New System.Drawing.Size(100, 20)
        Netto_weightLabel.TabIndex = 18
        Netto_weightLabel.Text = "netto weight:"
        '
        'ShrinkLabel
        '
        ShrinkLabel.AutoSize = True
        ShrinkLabel.Location = New System.Drawing.Point(64, 358)
        ShrinkLabel.Name = "ShrinkLabel"
        ShrinkLabel.Size = New System.Drawing.Size(55, 20)
        ShrinkLabel.TabIndex = 20
        ShrinkLabel.Text = "shrink:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(11, 392)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(108, 20)
        Label1.TabIndex = 118
        Label1.Text = "Alasan Revisi:"
        '
        'SyririaDataSet
        '
        Me.SyririaDataSet.DataSetName = "syririaDataSet"
        Me.SyririaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TrxBindingSource
        '
        Me.TrxBindingSource.DataMember = "trx"
        Me.TrxBindingSource.DataSource = Me.SyririaDataSet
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
        'SlipLabel1
        '
        Me.SlipLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "slip", True))
        Me.SlipLabel1.Location = New System.Drawing.Point(57, 11)
        Me.SlipLabel1.Name = "SlipLabel1"
        Me.SlipLabel1.Size = New System.Drawing.Size(112, 29)
        Me.SlipLabel1.TabIndex = 2
        Me.SlipLabel1.Text = "Label1"
        '
        'Vendor_nameTextBox
        '
        Me.Vendor_nameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "vendor_name", True))
        Me.Vendor_nameTextBox.Location = New System.Drawing.Point(127, 36)
        Me.Vendor_nameTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Vendor_nameTextBox.Name = "Vendor_nameTextBox"
        Me.Vendor_nameTextBox.ReadOnly = True
        Me.Vendor_nameTextBox.Size = New System.Drawing.Size(292, 26)
        Me.Vendor_nameTextBox.TabIndex = 3
        '
        'Po_noComboBox
        '
        Me.Po_noComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "po_no", True))
        Me.Po_noComboBox.DataSource = Me.TrxStockpileContractBindingSource
        Me.Po_noComboBox.DisplayMember = "po_no"
        Me.Po_noComboBox.FormattingEnabled = True
        Me.Po_noComboBox.Location = New System.Drawing.Point(127, 71)
        Me.Po_noComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Po_noComboBox.Name = "Po_noComboBox"
        Me.Po_noComboBox.Size = New System.Drawing.Size(292, 28)
        Me.Po_noComboBox.TabIndex = 5
        Me.Po_noComboBox.ValueMember = "stockpile_contract_id"
        '
        'TrxStockpileContractBindingSource
        '
        Me.TrxStockpileContractBindingSource.DataMember = "trxStockpileContract"
        Me.TrxStockpileContractBindingSource.DataSource = Me.SyririaDataSet
        '
        'Contract_noTextBox
        '
        Me.Contract_noTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "contract_no", True))
        Me.Contract_noTextBox.Location = New System.Drawing.Point(127, 109)
        Me.Contract_noTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Contract_noTextBox.Name = "Contract_noTextBox"
        Me.Contract_noTextBox.ReadOnly = True
        Me.Contract_noTextBox.Size = New System.Drawing.Size(292, 26)
        Me.Contract_noTextBox.TabIndex = 7
        '
        'Vehicle_noTextBox
        '
        Me.Vehicle_noTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "vehicle_no", True))
        Me.Vehicle_noTextBox.Location = New System.Drawing.Point(127, 144)
        Me.Vehicle_noTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Vehicle_noTextBox.Name = "Vehicle_noTextBox"
        Me.Vehicle_noTextBox.Size = New System.Drawing.Size(292, 26)
        Me.Vehicle_noTextBox.TabIndex = 9
        '
        'DriverTextBox
        '
        Me.DriverTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "driver", True))
        Me.DriverTextBox.Location = New System.Drawing.Point(127, 179)
        Me.DriverTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DriverTextBox.Name = "DriverTextBox"
        Me.DriverTextBox.Size = New System.Drawing.Size(292, 26)
        Me.DriverTextBox.TabIndex = 11
        '
        'Send_weightTextBox
        '
        Me.Send_weightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "send_weight", True))
        Me.Send_weightTextBox.Location = New System.Drawing.Point(127, 214)
        Me.Send_weightTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Send_weightTextBox.Name = "Send_weightTextBox"
        Me.Send_weightTextBox.Size = New System.Drawing.Size(292, 26)
        Me.Send_weightTextBox.TabIndex = 13
        Me.Send_weightTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Bruto_weightTextBox
        '
        Me.Bruto_weightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "bruto_weight", True))
        Me.Bruto_weightTextBox.Location = New System.Drawing.Point(127, 249)
        Me.Bruto_weightTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Bruto_weightTextBox.Name = "Bruto_weightTextBox"
        Me.Bruto_weightTextBox.Size = New System.Drawing.Size(292, 26)
        Me.Bruto_weightTextBox.TabIndex = 15
        Me.Bruto_weightTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tarra_weightTextBox
        '
        Me.Tarra_weightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "tarra_weight", True))
        Me.Tarra_weightTextBox.Location = New System.Drawing.Point(127, 284)
        Me.Tarra_weightTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Tarra_weightTextBox.Name = "Tarra_weightTextBox"
        Me.Tarra_weightTextBox.Size = New System.Drawing.Size(292, 26)
        Me.Tarra_weightTextBox.TabIndex = 17
        Me.Tarra_weightTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Netto_weightTextBox
        '
        Me.Netto_weightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "netto_weight", True))
        Me.Netto_weightTextBox.Location = New System.Drawing.Point(127, 319)
        Me.Netto_weightTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Netto_weightTextBox.Name = "Netto_weightTextBox"
        Me.Netto_weightTextBox.ReadOnly = True
        Me.Netto_weightTextBox.Size = New System.Drawing.Size(292, 26)
        Me.Netto_weightTextBox.TabIndex = 19
        Me.Netto_weightTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ShrinkTextBox
        '
        Me.ShrinkTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "shrink", True))
        Me.ShrinkTextBox.Location = New System.Drawing.Point(127, 354)
        Me.ShrinkTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ShrinkTextBox.Name = "ShrinkTextBox"
        Me.ShrinkTextBox.ReadOnly = True
        Me.ShrinkTextBox.Size = New System.Drawing.Size(292, 26)
        Me.ShrinkTextBox.TabIndex = 21
        Me.ShrinkTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(190, 552)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(111, 85)
        Me.Button1.TabIndex = 122
        Me.Button1.Text = "Calculate"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(426, 552)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(111, 85)
        Me.Button4.TabIndex = 121
        Me.Button4.Text = "Cancel"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(308, 554)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(111, 85)
        Me.Button3.TabIndex = 120
        Me.Button3.Text = "Submit"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(127, 389)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(415, 156)
        Me.TextBox1.TabIndex = 119
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(432, 110)
        Me.CheckBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(107, 24)
        Me.CheckBox4.TabIndex = 129
        Me.CheckBox4.Text = "Pecah slip"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(432, 36)
        Me.Button7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(94, 35)
        Me.Button7.TabIndex = 128
        Me.Button7.Text = "Search"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(432, 76)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(116, 24)
        Me.CheckBox1.TabIndex = 127
        Me.CheckBox1.Text = "Without PO"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Stockpile_idLabel1
        '
        Me.Stockpile_idLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "stockpile_id", True))
        Me.Stockpile_idLabel1.Location = New System.Drawing.Point(8, 414)
        Me.Stockpile_idLabel1.Name = "Stockpile_idLabel1"
        Me.Stockpile_idLabel1.Size = New System.Drawing.Size(112, 29)
        Me.Stockpile_idLabel1.TabIndex = 130
        Me.Stockpile_idLabel1.Text = "Label2"
        '
        'TrxStockpileContractTableAdapter
        '
        Me.TrxStockpileContractTableAdapter.ClearBeforeFill = True
        '
        'Label2
        '
        Me.Label2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "vendor_id", True))
        Me.Label2.Location = New System.Drawing.Point(430, 148)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 29)
        Me.Label2.TabIndex = 131
        Me.Label2.Text = "vendorid"
        '
        'Label3
        '
        Me.Label3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrxBindingSource, "stockpile_contract_id", True))
        Me.Label3.Location = New System.Drawing.Point(430, 177)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 29)
        Me.Label3.TabIndex = 132
        Me.Label3.Text = "stockpilecontractid"
        '
        'Revisi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(656, 710)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Stockpile_idLabel1)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(ShrinkLabel)
        Me.Controls.Add(Me.ShrinkTextBox)
        Me.Controls.Add(Netto_weightLabel)
        Me.Controls.Add(Me.Netto_weightTextBox)
        Me.Controls.Add(Tarra_weightLabel)
        Me.Controls.Add(Me.Tarra_weightTextBox)
        Me.Controls.Add(Bruto_weightLabel)
        Me.Controls.Add(Me.Bruto_weightTextBox)
        Me.Controls.Add(Send_weightLabel)
        Me.Controls.Add(Me.Send_weightTextBox)
        Me.Controls.Add(DriverLabel)
        Me.Controls.Add(Me.DriverTextBox)
        Me.Controls.Add(Vehicle_noLabel)
        Me.Controls.Add(Me.Vehicle_noTextBox)
        Me.Controls.Add(Contract_noLabel)
        Me.Controls.Add(Me.Contract_noTextBox)
        Me.Controls.Add(Po_noLabel)
        Me.Controls.Add(Me.Po_noComboBox)
        Me.Controls.Add(Vendor_nameLabel)
        Me.Controls.Add(Me.Vendor_nameTextBox)
        Me.Controls.Add(SlipLabel)
        Me.Controls.Add(Me.SlipLabel1)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Revisi"
        Me.Text = "Revisi"
        CType(Me.SyririaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrxBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrxStockpileContractBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SyririaDataSet As SyriRia.syririaDataSet
    Friend WithEvents TrxBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TrxTableAdapter As SyriRia.syririaDataSetTableAdapters.trxTableAdapter
    Friend WithEvents TableAdapterManager As SyriRia.syririaDataSetTableAdapters.TableAdapterManager
    Friend WithEvents SlipLabel1 As System.Windows.Forms.Label
    Friend WithEvents Vendor_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Po_noComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Contract_noTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Vehicle_noTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DriverTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Send_weightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bruto_weightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tarra_weightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Netto_weightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShrinkTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Stockpile_idLabel1 As System.Windows.Forms.Label
    Friend WithEvents TrxStockpileContractBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TrxStockpileContractTableAdapter As SyriRia.syririaDataSetTableAdapters.trxStockpileContractTableAdapter
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
