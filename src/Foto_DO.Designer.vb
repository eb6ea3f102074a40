<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Foto_DO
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
        Me.SyririaDataSet = New SyriRia.syririaDataSet()
        Me.Transaction_timbanganBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Transaction_timbanganTableAdapter = New SyriRia.syririaDataSetTableAdapters.transaction_timbanganTableAdapter()
        Me.TableAdapterManager = New SyriRia.syririaDataSetTableAdapters.TableAdapterManager()
        Me.PicPictureBox = New System.Windows.Forms.PictureBox()
        CType(Me.SyririaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Transaction_timbanganBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'PicPictureBox
        '
        Me.PicPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.Transaction_timbanganBindingSource, "pic", True))
        Me.PicPictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PicPictureBox.Location = New System.Drawing.Point(0, 0)
        Me.PicPictureBox.Name = "PicPictureBox"
        Me.PicPictureBox.Size = New System.Drawing.Size(795, 504)
        Me.PicPictureBox.TabIndex = 2
        Me.PicPictureBox.TabStop = False
        '
        'Foto_DO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(795, 504)
        Me.Controls.Add(Me.PicPictureBox)
        Me.Name = "Foto_DO"
        Me.Text = "Foto_DO"
        CType(Me.SyririaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Transaction_timbanganBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SyririaDataSet As SyriRia.syririaDataSet
    Friend WithEvents Transaction_timbanganBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Transaction_timbanganTableAdapter As SyriRia.syririaDataSetTableAdapters.transaction_timbanganTableAdapter
    Friend WithEvents TableAdapterManager As SyriRia.syririaDataSetTableAdapters.TableAdapterManager
    Friend WithEvents PicPictureBox As System.Windows.Forms.PictureBox
End Class
