<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RevisiTiket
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
        Dim Transaction_idLabel As System.Windows.Forms.Label
        Dim Vehicle_noLabel As System.Windows.Forms.Label
        Dim Send_weightLabel As System.Windows.Forms.Label
        Dim Bruto_weightLabel As System.Windows.Forms.Label
        Dim Tarra_weightLabel As System.Windows.Forms.Label
        Dim Netto_weightLabel As System.Windows.Forms.Label
        Dim DriverLabel As System.Windows.Forms.Label
        Dim ShrinkLabel As System.Windows.Forms.Label
        Dim SlipLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Contract_noLabel As System.Windows.Forms.Label
        Dim Po_noLabel As System.Windows.Forms.Label
        Dim Vendor_nameLabel As System.Windows.Forms.Label
        Me.SyririaDataSet = New SyriRia.syririaDataSet()
        Me.Transaction_timbanganBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Transaction_timbanganTableAdapter = New SyriRia.syririaDataSetTableAdapters.transaction_timbanganTableAdapter()
        Me.TableAdapterManager = New SyriRia.syririaDataSetTableAdapters.TableAdapterManager()
        Me.Transaction_idLabel1 = New System.Windows.Forms.Label()
        Me.Vehicle_noTextBox = New System.Windows.Forms.TextBox()
        Me.Send_weightTextBox = New System.Windows.Forms.TextBox()
        Me.Bruto_weightTextBox = New System.Windows.Forms.TextBox()
        Me.Tarra_weightTextBox = New System.Windows.Forms.TextBox()
        Me.Netto_weightTextBox = New System.Windows.Forms.TextBox()
        Me.DriverTextBox = New System.Windows.Forms.TextBox()
        Me.ShrinkTextBox = New System.Windows.Forms.TextBox()
        Me.SlipTextBox = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Vendor_nameTextBox = New System.Windows.Forms.TextBox()
        Me.Contract_noTextBox = New System.Windows.Forms.TextBox()
        Me.Stockpile_idLabel1 = New System.Windows.Forms.Label()
        Me.TrxStockpileContractBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TrxStockpileContractTableAdapter = New SyriRia.syririaDataSetTableAdapters.trxStockpileContractTableAdapter()
        Me.Po_noComboBox = New System.Windows.Forms.ComboBox()
        Transaction_idLabel = New System.Windows.Forms.Label()
        Vehicle_noLabel = New System.Windows.Forms.Label()
        Send_weightLabel = New System.Windows.Forms.Label()
        Bruto_weightLabel = New System.Windows.Forms.Label()
        Tarra_weightLabel = New System.Windows.Forms.Label()
        Netto_weightLabel = New System.Windows.Forms.Label()
        DriverLabel = New System.Windows.Forms.Label()
        ShrinkLabel = New System.Windows.Forms.Label()
        SlipLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Contract_noLabel = New System.Windows.Forms.Label()
        Po_noLabel = New System.Windows.Forms.Label()
        Vendor_nameLabel = New System.Windows.Forms.Label()
        CType(Me.SyririaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Transaction_timbanganBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrxStockpileContractBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Transaction_idLabel
        '
        Transaction_idLabel.AutoSize = True
        Transaction_idLabel.Location = New System.Drawing.Point(17, 9)
        Transaction_idLabel.Name = "Transaction_idLabel"
        Transaction_idLabel.Size = New System.Drawing.Size(97, 17)
        Transaction_idLabel.TabIndex = 1
        Transaction_idLabel.Text = "transaction id:"
        '
        'Vehicle_noLabel
        '
        Vehicle_noLabel.AutoSize = True
        Vehicle_noLabel.Location = New System.Drawing.Point(17, 146)
        Vehicle_noLabel.Name = "Vehicle_noLabel"
        Vehicle_noLabel.Size = New System.Drawing.Size(76, 17)
        Vehicle_noLabel.TabIndex = 19
        Vehicle_noLabel.Text = "vehicle no:"
        '
        'Send_weightLabel
        '
        Send_weightLabel.AutoSize = True
        Send_weightLabel.Location = New System.Drawing.Point(17, 202)
        Send_weightLabel.Name = "Send_weightLabel"
        Send_weightLabel.Size = New System.Drawing.Size(87, 17)
        Send_weightLabel.TabIndex = 39
        Send_weightLabel.Text = "send weight:"
        '
        'Bruto_weightLabel
        '
        Bruto_weightLabel.AutoSize = True
        Bruto_weightLabel.Location = New System.Drawing.Point(17, 230)
        Bruto_weightLabel.Name = "Bruto_weightLabel"
        Bruto_weightLabel.Size = New System.Drawing.Size(89, 17)
        Bruto_weightLabel.TabIndex = 41
        Bruto_weightLabel.Text = "bruto weight:"
        '
        'Tarra_weightLabel
        '
        Tarra_weightLabel.AutoSize = True
        Tarra_weightLabel.Location = New System.Drawing.Point(17, 258)
        Tarra_weightLabel.Name = "Tarra_weightLabel"
        Tarra_weightLabel.Size = New System.Drawing.Size(86, 17)
        Tarra_weightLabel.TabIndex = 43
        Tarra_weightLabel.Text = "tarra weight:"
        '
        'Netto_weightLabel
        '
        Netto_weightLabel.AutoSize = True
        Netto_weightLabel.Location = New System.Drawing.Point(17, 286)
        Netto_weightLabel.Name = "Netto_weightLabel"
        Netto_weightLabel.Size = New System.Drawing.Size(88, 17)
        Netto_weightLabel.TabIndex = 45
        Netto_weightLabel.Text = "netto weight:"
        '
        'DriverLabel
        '
        DriverLabel.AutoSize = True
        DriverLabel.Location = New System.Drawing.Point(17, 174)
        DriverLabel.Name = "DriverLabel"
        DriverLabel.Size = New System.Drawing.Size(48, 17)
        DriverLabel.TabIndex = 49
        DriverLabel.Text = "driver:"
        '
        'ShrinkLabel
        '
        ShrinkLabel.AutoSize = True
        ShrinkLabel.Location = New System.Drawing.Point(17, 314)
        ShrinkLabel.Name = "ShrinkLabel"
        ShrinkLabel.Size = New System.Drawing.Size(50, 17)
        ShrinkLabel.TabIndex = 57
        ShrinkLabel.Text = "shrink:"
        '
        'SlipLabel
        '
        SlipLabel.AutoSize = True
        SlipLabel.Location = New System.Drawing.Point(17, 38)
        SlipLabel.Name = "SlipLabel"
        SlipLabel.Size = New System.Drawing.Size(33, 17)
        SlipLabel.TabIndex = 111
        SlipLabel.Text = "slip:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(17, 342)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(97, 17)
        Label1.TabIndex = 113
        Label1.Text = "Alasan Revisi:"
        '
        'Contract_noLabel
        '
        Contract_noLabel.AutoSize = True
        Contract_noLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Contract_noLabel.Location = New System.Drawing.Point(17, 121)
        Contract_noLabel.Name = "Contract_noLabel"
        Contract_noLabel.Size = New System.Drawing.Size(85, 17)
        Contract_noLabel.TabIndex = 121
        Contract_noLabel.Text = "Contract no:"
        '
        'Po_noLabel
        '
        Po_noLabel.AutoSize = True
        Po_noLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Po_noLabel.Location = New System.Drawing.Point(17, 90)
        Po_noLabel.Name = "Po_noLabel"
        Po_noLabel.Size = New System.Drawing.Size(52, 17)
        Po_noLabel.TabIndex = 119
        Po_noLabel.Text = "PO no:"
        '
        'Vendor_nameLabel
        '
        Vendor_nameLabel.AutoSize = True
        Vendor_nameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Vendor_nameLabel.Location = New System.Drawing.Point(17, 65)
        Vendor_nameLabel.Name = "Vendor_nameLabel"
        Vendor_nameLabel.Size = New System.Drawing.Size(97, 17)
        Vendor_nameLabel.TabIndex = 118
        Vendor_nameLabel.Text = "Vendor name:"
        '
        'SyririaDataSet
        '
        Me.SyririaDataSet.DataSetName = "syririaDataSet"
        Me.SyririaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Transaction_timbanganBindingSource
        '
        Me.Transaction_timbanganBindingSource.DataMember = "transaction_timbangan"
        Me.Transaction_timbanganBindingSource.DataSource = Me.SyririaDataSet
        '
        'Transaction_timbanganTableAdapter
        '
        Me.Transaction_timbanganTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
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
        Me.TableAdapterManager.transaction_timbanganTableAdapter = Me.Transaction_timbanganTableAdapter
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
        'Transaction_idLabel1
        '
        Me.Transaction_idLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transaction_timbanganBindingSource, "transaction_id", True))
        Me.Transaction_idLabel1.Location = New System.Drawing.Point(160, 9)
        Me.Transaction_idLabel1.Name = "Transaction_idLabel1"
        Me.Transaction_idLabel1.Size = New System.Drawing.Size(200, 23)
        Me.Transaction_idLabel1.TabIndex = 2
        Me.Transaction_idLabel1.Text = "Label1"
        '
        'Vehicle_noTextBox
        '
        Me.Vehicle_noTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transaction_timbanganBindingSource, "vehicle_no", True))
        Me.Vehicle_noTextBox.Location = New System.Drawing.Point(160, 143)
        Me.Vehicle_noTextBox.Name = "Vehicle_noTextBox"
        Me.Vehicle_noTextBox.Size = New System.Drawing.Size(178, 22)
        Me.Vehicle_noTextBox.TabIndex = 20
        '
        'Send_weightTextBox
        '
        Me.Send_weightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transaction_timbanganBindingSource, "send_weight", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.Send_weightTextBox.Location = New System.Drawing.Point(160, 199)
        Me.Send_weightTextBox.Name = "Send_weightTextBox"
        Me.Send_weightTextBox.Size = New System.Drawing.Size(178, 22)
        Me.Send_weightTextBox.TabIndex = 40
        Me.Send_weightTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Bruto_weightTextBox
        '
        Me.Bruto_weightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transaction_timbanganBindingSource, "bruto_weight", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.Bruto_weightTextBox.Location = New System.Drawing.Point(160, 227)
        Me.Bruto_weightTextBox.Name = "Bruto_weightTextBox"
        Me.Bruto_weightTextBox.Size = New System.Drawing.Size(178, 22)
        Me.Bruto_weightTextBox.TabIndex = 42
        Me.Bruto_weightTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tarra_weightTextBox
        '
        Me.Tarra_weightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transaction_timbanganBindingSource, "tarra_weight", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.Tarra_weightTextBox.Location = New System.Drawing.Point(160, 255)
        Me.Tarra_weightTextBox.Name = "Tarra_weightTextBox"
        Me.Tarra_weightTextBox.Size = New System.Drawing.Size(178, 22)
        Me.Tarra_weightTextBox.TabIndex = 44
        Me.Tarra_weightTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Netto_weightTextBox
        '
        Me.Netto_weightTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transaction_timbanganBindingSource, "netto_weight", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.Netto_weightTextBox.Location = New System.Drawing.Point(160, 283)
        Me.Netto_weightTextBox.Name = "Netto_weightTextBox"
        Me.Netto_weightTextBox.ReadOnly = True
        Me.Netto_weightTextBox.Size = New System.Drawing.Size(178, 22)
        Me.Netto_weightTextBox.TabIndex = 46
        Me.Netto_weightTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DriverTextBox
        '
        Me.DriverTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transaction_timbanganBindingSource, "driver", True))
        Me.DriverTextBox.Location = New System.Drawing.Point(160, 171)
        Me.DriverTextBox.Name = "DriverTextBox"
        Me.DriverTextBox.Size = New System.Drawing.Size(178, 22)
        Me.DriverTextBox.TabIndex = 50
        '
        'ShrinkTextBox
        '
        Me.ShrinkTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transaction_timbanganBindingSource, "shrink", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.ShrinkTextBox.Location = New System.Drawing.Point(160, 311)
        Me.ShrinkTextBox.Name = "ShrinkTextBox"
        Me.ShrinkTextBox.ReadOnly = True
        Me.ShrinkTextBox.Size = New System.Drawing.Size(178, 22)
        Me.ShrinkTextBox.TabIndex = 58
        Me.ShrinkTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SlipTextBox
        '
        Me.SlipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transaction_timbanganBindingSource, "slip", True))
        Me.SlipTextBox.Location = New System.Drawing.Point(160, 35)
        Me.SlipTextBox.Name = "SlipTextBox"
        Me.SlipTextBox.ReadOnly = True
        Me.SlipTextBox.Size = New System.Drawing.Size(178, 22)
        Me.SlipTextBox.TabIndex = 112
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(160, 339)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(369, 126)
        Me.TextBox1.TabIndex = 114
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(426, 470)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(99, 68)
        Me.Button4.TabIndex = 116
        Me.Button4.Text = "Cancel"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(321, 471)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(99, 68)
        Me.Button3.TabIndex = 115
        Me.Button3.Text = "Submit"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(216, 470)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(99, 68)
        Me.Button1.TabIndex = 117
        Me.Button1.Text = "Calculate"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(544, 117)
        Me.CheckBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(82, 21)
        Me.CheckBox4.TabIndex = 126
        Me.CheckBox4.Text = "Split DO"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(544, 54)
        Me.Button7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(84, 28)
        Me.Button7.TabIndex = 125
        Me.Button7.Text = "Search"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Vendor_nameTextBox
        '
        Me.Vendor_nameTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vendor_nameTextBox.Location = New System.Drawing.Point(160, 62)
        Me.Vendor_nameTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Vendor_nameTextBox.Name = "Vendor_nameTextBox"
        Me.Vendor_nameTextBox.ReadOnly = True
        Me.Vendor_nameTextBox.Size = New System.Drawing.Size(379, 22)
        Me.Vendor_nameTextBox.TabIndex = 124
        '
        'Contract_noTextBox
        '
        Me.Contract_noTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Contract_noTextBox.Location = New System.Drawing.Point(160, 116)
        Me.Contract_noTextBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Contract_noTextBox.Name = "Contract_noTextBox"
        Me.Contract_noTextBox.ReadOnly = True
        Me.Contract_noTextBox.Size = New System.Drawing.Size(379, 22)
        Me.Contract_noTextBox.TabIndex = 122
        '
        'Stockpile_idLabel1
        '
        Me.Stockpile_idLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Transaction_timbanganBindingSource, "stockpile_id", True))
        Me.Stockpile_idLabel1.Location = New System.Drawing.Point(296, 9)
        Me.Stockpile_idLabel1.Name = "Stockpile_idLabel1"
        Me.Stockpile_idLabel1.Size = New System.Drawing.Size(100, 23)
        Me.Stockpile_idLabel1.TabIndex = 127
        Me.Stockpile_idLabel1.Text = "Label2"
        '
        'TrxStockpileContractBindingSource
        '
        Me.TrxStockpileContractBindingSource.DataMember = "trxStockpileContract"
        Me.TrxStockpileContractBindingSource.DataSource = Me.SyririaDataSet
        '
        'TrxStockpileContractTableAdapter
        '
        Me.TrxStockpileContractTableAdapter.ClearBeforeFill = True
        '
        'Po_noComboBox
        '
        Me.Po_noComboBox.DataSource = Me.TrxStockpileContractBindingSource
        Me.Po_noComboBox.DisplayMember = "po_no"
        Me.Po_noComboBox.FormattingEnabled = True
        Me.Po_noComboBox.Location = New System.Drawing.Point(160, 87)
        Me.Po_noComboBox.Name = "Po_noComboBox"
        Me.Po_noComboBox.Size = New System.Drawing.Size(379, 24)
        Me.Po_noComboBox.TabIndex = 128
        Me.Po_noComboBox.ValueMember = "stockpile_contract_id"
        '
        'RevisiTiket
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(667, 559)
        Me.Controls.Add(Me.Po_noComboBox)
        Me.Controls.Add(Me.Stockpile_idLabel1)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Vendor_nameTextBox)
        Me.Controls.Add(Contract_noLabel)
        Me.Controls.Add(Me.Contract_noTextBox)
        Me.Controls.Add(Po_noLabel)
        Me.Controls.Add(Vendor_nameLabel)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Transaction_idLabel)
        Me.Controls.Add(Me.Transaction_idLabel1)
        Me.Controls.Add(Vehicle_noLabel)
        Me.Controls.Add(Me.Vehicle_noTextBox)
        Me.Controls.Add(Send_weightLabel)
        Me.Controls.Add(Me.Send_weightTextBox)
        Me.Controls.Add(Bruto_weightLabel)
        Me.Controls.Add(Me.Bruto_weightTextBox)
        Me.Controls.Add(Tarra_weightLabel)
        Me.Controls.Add(Me.Tarra_weightTextBox)
        Me.Controls.Add(Netto_weightLabel)
        Me.Controls.Add(Me.Netto_weightTextBox)
        Me.Controls.Add(DriverLabel)
        Me.Controls.Add(Me.DriverTextBox)
        Me.Controls.Add(ShrinkLabel)
        Me.Controls.Add(Me.ShrinkTextBox)
        Me.Controls.Add(SlipLabel)
        Me.Controls.Add(Me.SlipTextBox)
        Me.Name = "RevisiTiket"
        Me.Text = "RevisiTiket"
        CType(Me.SyririaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Transaction_timbanganBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrxStockpileContractBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SyririaDataSet As SyriRia.syririaDataSet
    Friend WithEvents Transaction_timbanganBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Transaction_timbanganTableAdapter As SyriRia.syririaDataSetTableAdapters.transaction_timbanganTableAdapter
    Friend WithEvents TableAdapterManager As SyriRia.syririaDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Transaction_idLabel1 As System.Windows.Forms.Label
    Friend WithEvents Vehicle_noTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Send_weightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Bruto_weightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tarra_weightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Netto_weightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DriverTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShrinkTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SlipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Vendor_nameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Contract_noTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Stockpile_idLabel1 As System.Windows.Forms.Label
    Friend WithEvents TrxStockpileContractBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TrxStockpileContractTableAdapter As SyriRia.syririaDataSetTableAdapters.trxStockpileContractTableAdapter
    Friend WithEvents Po_noComboBox As System.Windows.Forms.ComboBox
End Class
