<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GetData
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
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.VehicleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SyririaDataSet = New SyriRia.syririaDataSet()
        Me.LaborBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LaborTableAdapter = New SyririaDataSetTableAdapters.laborTableAdapter()
        Me.TableAdapterManager = New SyririaDataSetTableAdapters.TableAdapterManager()
        Me.Unloading_costBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Unloading_costTableAdapter = New SyririaDataSetTableAdapters.unloading_costTableAdapter()
        Me.VehicleTableAdapter = New SyririaDataSetTableAdapters.vehicleTableAdapter()
        Me.Vendor_handlingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Vendor_handlingTableAdapter = New SyririaDataSetTableAdapters.vendor_handlingTableAdapter()
        Me.Vendor_handling_costBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Vendor_handling_costTableAdapter = New SyririaDataSetTableAdapters.vendor_handling_costTableAdapter()
        Me.VendorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VendorTableAdapter = New SyririaDataSetTableAdapters.vendorTableAdapter()
        Me.FreightBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FreightTableAdapter = New SyririaDataSetTableAdapters.freightTableAdapter()
        Me.Freight_costBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Freight_costTableAdapter = New SyririaDataSetTableAdapters.freight_costTableAdapter()
        Me.ContractBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContractTableAdapter = New SyririaDataSetTableAdapters.contractTableAdapter()
        Me.Stockpile_contractBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Stockpile_contractTableAdapter = New SyririaDataSetTableAdapters.stockpile_contractTableAdapter()
        Me.UserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UserTableAdapter = New SyririaDataSetTableAdapters.userTableAdapter()
        Me.SurattugasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SurattugasTableAdapter = New SyririaDataSetTableAdapters.surattugasTableAdapter()
        Me.Transaction_timbanganBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Transaction_timbanganTableAdapter = New SyririaDataSetTableAdapters.transaction_timbanganTableAdapter()
        Me.ShipmentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ShipmentTableAdapter = New SyririaDataSetTableAdapters.shipmentTableAdapter()
        Me.SalesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SalesTableAdapter = New SyririaDataSetTableAdapters.salesTableAdapter()
        Me.Transaction_loadingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Transaction_loadingTableAdapter = New SyririaDataSetTableAdapters.transaction_loadingTableAdapter()
        Me.Master_vesselBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Master_vesselTableAdapter = New SyririaDataSetTableAdapters.master_vesselTableAdapter()
        Me.Transaction_timbangan_revBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Transaction_timbangan_revTableAdapter = New SyririaDataSetTableAdapters.transaction_timbangan_revTableAdapter()
        Me.Mutasi_headerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Mutasi_headerTableAdapter = New SyririaDataSetTableAdapters.mutasi_headerTableAdapter()
        CType(Me.VehicleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SyririaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LaborBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Unloading_costBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vendor_handlingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vendor_handling_costBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FreightBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Freight_costBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContractBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Stockpile_contractBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SurattugasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Transaction_timbanganBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShipmentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Transaction_loadingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Master_vesselBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Transaction_timbangan_revBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mutasi_headerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(12, 12)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(232, 85)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Get Contract"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 329)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(133, 46)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Status"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(729, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(238, 177)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "SendData"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(250, 12)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(232, 85)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Get Freight"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(12, 103)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(232, 85)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "Get Unloading"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(250, 103)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(232, 85)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "Get Vehicle"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(490, 103)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(232, 85)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "Get Vendor Handling"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(490, 12)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(232, 85)
        Me.Button7.TabIndex = 8
        Me.Button7.Text = "Get Labor"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(729, 194)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(238, 85)
        Me.Button8.TabIndex = 9
        Me.Button8.Text = "Get All"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(490, 194)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(232, 85)
        Me.Button9.TabIndex = 10
        Me.Button9.Text = "Get Shipment"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(250, 194)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(232, 85)
        Me.Button10.TabIndex = 11
        Me.Button10.Text = "Get Mutasi"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(12, 194)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(232, 85)
        Me.Button11.TabIndex = 12
        Me.Button11.Text = "Get Surat Tugas"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(176, 300)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(792, 98)
        Me.TextBox1.TabIndex = 13
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(975, 14)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(232, 85)
        Me.Button12.TabIndex = 14
        Me.Button12.Text = "Update Mutasi"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'VehicleBindingSource
        '
        Me.VehicleBindingSource.DataMember = "vehicle"
        Me.VehicleBindingSource.DataSource = Me.SyririaDataSet
        '
        'SyririaDataSet
        '
        Me.SyririaDataSet.DataSetName = "syririaDataSet"
        Me.SyririaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LaborBindingSource
        '
        Me.LaborBindingSource.DataMember = "labor"
        Me.LaborBindingSource.DataSource = Me.SyririaDataSet
        '
        'LaborTableAdapter
        '
        Me.LaborTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.contractTableAdapter = Nothing
        Me.TableAdapterManager.customerTableAdapter = Nothing
        Me.TableAdapterManager.freight_costTableAdapter = Nothing
        Me.TableAdapterManager.freightTableAdapter = Nothing
        Me.TableAdapterManager.laborTableAdapter = Me.LaborTableAdapter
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
        Me.TableAdapterManager.UpdateOrder = SyririaDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.user_stockpileTableAdapter = Nothing
        Me.TableAdapterManager.userTableAdapter = Nothing
        Me.TableAdapterManager.vehicleTableAdapter = Nothing
        Me.TableAdapterManager.vendor_handling_costTableAdapter = Nothing
        Me.TableAdapterManager.vendor_handlingTableAdapter = Nothing
        Me.TableAdapterManager.vendorTableAdapter = Nothing
        '
        'Unloading_costBindingSource
        '
        Me.Unloading_costBindingSource.DataMember = "unloading_cost"
        Me.Unloading_costBindingSource.DataSource = Me.SyririaDataSet
        '
        'Unloading_costTableAdapter
        '
        Me.Unloading_costTableAdapter.ClearBeforeFill = True
        '
        'VehicleTableAdapter
        '
        Me.VehicleTableAdapter.ClearBeforeFill = True
        '
        'Vendor_handlingBindingSource
        '
        Me.Vendor_handlingBindingSource.DataMember = "vendor_handling"
        Me.Vendor_handlingBindingSource.DataSource = Me.SyririaDataSet
        '
        'Vendor_handlingTableAdapter
        '
        Me.Vendor_handlingTableAdapter.ClearBeforeFill = True
        '
        'Vendor_handling_costBindingSource
        '
        Me.Vendor_handling_costBindingSource.DataMember = "vendor_handling_cost"
        Me.Vendor_handling_costBindingSource.DataSource = Me.SyririaDataSet
        '
        'Vendor_handling_costTableAdapter
        '
        Me.Vendor_handling_costTableAdapter.ClearBeforeFill = True
        '
        'VendorBindingSource
        '
        Me.VendorBindingSource.DataMember = "vendor"
        Me.VendorBindingSource.DataSource = Me.SyririaDataSet
        '
        'VendorTableAdapter
        '
        Me.VendorTableAdapter.ClearBeforeFill = True
        '
        'FreightBindingSource
        '
        Me.FreightBindingSource.DataMember = "freight"
        Me.FreightBindingSource.DataSource = Me.SyririaDataSet
        '
        'FreightTableAdapter
        '
        Me.FreightTableAdapter.ClearBeforeFill = True
        '
        'Freight_costBindingSource
        '
        Me.Freight_costBindingSource.DataMember = "freight_cost"
        Me.Freight_costBindingSource.DataSource = Me.SyririaDataSet
        '
        'Freight_costTableAdapter
        '
        Me.Freight_costTableAdapter.ClearBeforeFill = True
        '
        'ContractBindingSource
        '
        Me.ContractBindingSource.DataMember = "contract"
        Me.ContractBindingSource.DataSource = Me.SyririaDataSet
        '
        'ContractTableAdapter
        '
        Me.ContractTableAdapter.ClearBeforeFill = True
        '
        'Stockpile_contractBindingSource
        '
        Me.Stockpile_contractBindingSource.DataMember = "stockpile_contract"
        Me.Stockpile_contractBindingSource.DataSource = Me.SyririaDataSet
        '
        'Stockpile_contractTableAdapter
        '
        Me.Stockpile_contractTableAdapter.ClearBeforeFill = True
        '
        'UserBindingSource
        '
        Me.UserBindingSource.DataMember = "user"
        Me.UserBindingSource.DataSource = Me.SyririaDataSet
        '
        'UserTableAdapter
        '
        Me.UserTableAdapter.ClearBeforeFill = True
        '
        'SurattugasBindingSource
        '
        Me.SurattugasBindingSource.DataMember = "surattugas"
        Me.SurattugasBindingSource.DataSource = Me.SyririaDataSet
        '
        'SurattugasTableAdapter
        '
        Me.SurattugasTableAdapter.ClearBeforeFill = True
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
        'ShipmentBindingSource
        '
        Me.ShipmentBindingSource.DataMember = "shipment"
        Me.ShipmentBindingSource.DataSource = Me.SyririaDataSet
        '
        'ShipmentTableAdapter
        '
        Me.ShipmentTableAdapter.ClearBeforeFill = True
        '
        'SalesBindingSource
        '
        Me.SalesBindingSource.DataMember = "sales"
        Me.SalesBindingSource.DataSource = Me.SyririaDataSet
        '
        'SalesTableAdapter
        '
        Me.SalesTableAdapter.ClearBeforeFill = True
        '
        'Transaction_loadingBindingSource
        '
        Me.Transaction_loadingBindingSource.DataMember = "transaction_loading"
        Me.Transaction_loadingBindingSource.DataSource = Me.SyririaDataSet
        '
        'Transaction_loadingTableAdapter
        '
        Me.Transaction_loadingTableAdapter.ClearBeforeFill = True
        '
        'Master_vesselBindingSource
        '
        Me.Master_vesselBindingSource.DataMember = "master_vessel"
        Me.Master_vesselBindingSource.DataSource = Me.SyririaDataSet
        '
        'Master_vesselTableAdapter
        '
        Me.Master_vesselTableAdapter.ClearBeforeFill = True
        '
        'Transaction_timbangan_revBindingSource
        '
        Me.Transaction_timbangan_revBindingSource.DataMember = "transaction_timbangan_rev"
        Me.Transaction_timbangan_revBindingSource.DataSource = Me.SyririaDataSet
        '
        'Transaction_timbangan_revTableAdapter
        '
        Me.Transaction_timbangan_revTableAdapter.ClearBeforeFill = True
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
        'GetData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1236, 731)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Name = "GetData"
        Me.Text = "GetData"
        CType(Me.VehicleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SyririaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LaborBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Unloading_costBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vendor_handlingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vendor_handling_costBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FreightBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Freight_costBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContractBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Stockpile_contractBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SurattugasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Transaction_timbanganBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShipmentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Transaction_loadingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Master_vesselBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Transaction_timbangan_revBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mutasi_headerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents SyririaDataSet As SyriRia.syririaDataSet
    Friend WithEvents LaborBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LaborTableAdapter As SyriRia.syririaDataSetTableAdapters.laborTableAdapter
    Friend WithEvents TableAdapterManager As SyriRia.syririaDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Unloading_costBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Unloading_costTableAdapter As SyriRia.syririaDataSetTableAdapters.unloading_costTableAdapter
    Friend WithEvents VehicleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VehicleTableAdapter As SyriRia.syririaDataSetTableAdapters.vehicleTableAdapter
    Friend WithEvents Vendor_handlingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vendor_handlingTableAdapter As SyriRia.syririaDataSetTableAdapters.vendor_handlingTableAdapter
    Friend WithEvents Vendor_handling_costBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Vendor_handling_costTableAdapter As SyriRia.syririaDataSetTableAdapters.vendor_handling_costTableAdapter
    Friend WithEvents VendorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VendorTableAdapter As SyriRia.syririaDataSetTableAdapters.vendorTableAdapter
    Friend WithEvents FreightBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FreightTableAdapter As SyriRia.syririaDataSetTableAdapters.freightTableAdapter
    Friend WithEvents Freight_costBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Freight_costTableAdapter As SyriRia.syririaDataSetTableAdapters.freight_costTableAdapter
    Friend WithEvents ContractBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ContractTableAdapter As SyriRia.syririaDataSetTableAdapters.contractTableAdapter
    Friend WithEvents Stockpile_contractBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Stockpile_contractTableAdapter As SyriRia.syririaDataSetTableAdapters.stockpile_contractTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UserBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UserTableAdapter As SyriRia.syririaDataSetTableAdapters.userTableAdapter
    Friend WithEvents SurattugasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SurattugasTableAdapter As SyriRia.syririaDataSetTableAdapters.surattugasTableAdapter
    Friend WithEvents Transaction_timbanganBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Transaction_timbanganTableAdapter As SyriRia.syririaDataSetTableAdapters.transaction_timbanganTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents ShipmentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ShipmentTableAdapter As SyriRia.syririaDataSetTableAdapters.shipmentTableAdapter
    Friend WithEvents SalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SalesTableAdapter As SyriRia.syririaDataSetTableAdapters.salesTableAdapter
    Friend WithEvents Transaction_loadingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Transaction_loadingTableAdapter As SyriRia.syririaDataSetTableAdapters.transaction_loadingTableAdapter
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Master_vesselBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Master_vesselTableAdapter As SyriRia.syririaDataSetTableAdapters.master_vesselTableAdapter
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Transaction_timbangan_revBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Transaction_timbangan_revTableAdapter As SyriRia.syririaDataSetTableAdapters.transaction_timbangan_revTableAdapter
    Friend WithEvents Mutasi_headerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Mutasi_headerTableAdapter As SyriRia.syririaDataSetTableAdapters.mutasi_headerTableAdapter
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
End Class
