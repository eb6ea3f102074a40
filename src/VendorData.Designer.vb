<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VendorData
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
        Me.components = New System.ComponentModel.Container
        Me.SyririaDataSet = New SyriRia.syririaDataSet
        Me.VendorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VendorTableAdapter = New SyriRia.syririaDataSetTableAdapters.vendorTableAdapter
        Me.TableAdapterManager = New SyriRia.syririaDataSetTableAdapters.TableAdapterManager
        Me.VendorDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnSearchNamaKons = New System.Windows.Forms.Button
        Me.txtNamaKons = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.SyririaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VendorDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SyririaDataSet
        '
        Me.SyririaDataSet.DataSetName = "syririaDataSet"
        Me.SyririaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.contractTableAdapter = Nothing
        Me.TableAdapterManager.customerTableAdapter = Nothing
        Me.TableAdapterManager.freight_costTableAdapter = Nothing
        Me.TableAdapterManager.freightTableAdapter = Nothing
        Me.TableAdapterManager.laborTableAdapter = Nothing
        Me.TableAdapterManager.salesTableAdapter = Nothing
        Me.TableAdapterManager.shipmentTableAdapter = Nothing
        Me.TableAdapterManager.stockpile_contractTableAdapter = Nothing
        Me.TableAdapterManager.stockpileTableAdapter = Nothing
        Me.TableAdapterManager.surattugasTableAdapter = Nothing
        Me.TableAdapterManager.transactionTableAdapter = Nothing
        Me.TableAdapterManager.unloading_costTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = SyriRia.syririaDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.user_stockpileTableAdapter = Nothing
        Me.TableAdapterManager.userTableAdapter = Nothing
        Me.TableAdapterManager.vehicleTableAdapter = Nothing
        Me.TableAdapterManager.vendor_handling_costTableAdapter = Nothing
        Me.TableAdapterManager.vendor_handlingTableAdapter = Nothing
        Me.TableAdapterManager.vendorTableAdapter = Me.VendorTableAdapter
        '
        'VendorDataGridView
        '
        Me.VendorDataGridView.AllowUserToAddRows = False
        Me.VendorDataGridView.AllowUserToDeleteRows = False
        Me.VendorDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VendorDataGridView.AutoGenerateColumns = False
        Me.VendorDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.VendorDataGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.VendorDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VendorDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn3})
        Me.VendorDataGridView.DataSource = Me.VendorBindingSource
        Me.VendorDataGridView.Location = New System.Drawing.Point(12, 64)
        Me.VendorDataGridView.Name = "VendorDataGridView"
        Me.VendorDataGridView.ReadOnly = True
        Me.VendorDataGridView.RowTemplate.Height = 28
        Me.VendorDataGridView.Size = New System.Drawing.Size(1126, 681)
        Me.VendorDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "vendor_id"
        Me.DataGridViewTextBoxColumn1.HeaderText = "vendor_id"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 103
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "vendor_name"
        Me.DataGridViewTextBoxColumn3.HeaderText = "vendor_name"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 131
        '
        'btnSearchNamaKons
        '
        Me.btnSearchNamaKons.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearchNamaKons.Location = New System.Drawing.Point(211, 16)
        Me.btnSearchNamaKons.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.btnSearchNamaKons.Name = "btnSearchNamaKons"
        Me.btnSearchNamaKons.Size = New System.Drawing.Size(94, 40)
        Me.btnSearchNamaKons.TabIndex = 16
        Me.btnSearchNamaKons.Text = "Cari"
        Me.btnSearchNamaKons.UseVisualStyleBackColor = True
        '
        'txtNamaKons
        '
        Me.txtNamaKons.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNamaKons.Location = New System.Drawing.Point(15, 16)
        Me.txtNamaKons.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtNamaKons.Name = "txtNamaKons"
        Me.txtNamaKons.Size = New System.Drawing.Size(181, 35)
        Me.txtNamaKons.TabIndex = 15
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.Control
        Me.Label1.Location = New System.Drawing.Point(405, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 20)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Label1"
        '
        'VendorData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1150, 757)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnSearchNamaKons)
        Me.Controls.Add(Me.txtNamaKons)
        Me.Controls.Add(Me.VendorDataGridView)
        Me.Name = "VendorData"
        Me.Text = "VendorData"
        CType(Me.SyririaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VendorDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SyririaDataSet As SyriRia.syririaDataSet
    Friend WithEvents VendorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VendorTableAdapter As SyriRia.syririaDataSetTableAdapters.vendorTableAdapter
    Friend WithEvents TableAdapterManager As SyriRia.syririaDataSetTableAdapters.TableAdapterManager
    Friend WithEvents VendorDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents btnSearchNamaKons As System.Windows.Forms.Button
    Friend WithEvents txtNamaKons As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
