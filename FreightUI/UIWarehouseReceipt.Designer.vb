<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIWarehouseReceipt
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.DtWarehouseReceiptBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsWarehouse = New FreightUI.dsWarehouse()
        Me.DtCompanyDetailsBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.DtCompanyDetailsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.DtWarehouseReceiptBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtWarehouseReceiptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DtWarehouseReceiptBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsWarehouse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCompanyDetailsBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtWarehouseReceiptBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtWarehouseReceiptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DtWarehouseReceiptBindingSource2
        '
        Me.DtWarehouseReceiptBindingSource2.DataMember = "dtWarehouseReceipt"
        Me.DtWarehouseReceiptBindingSource2.DataSource = Me.dsWarehouse
        '
        'dsWarehouse
        '
        Me.dsWarehouse.DataSetName = "dsWarehouse"
        Me.dsWarehouse.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtCompanyDetailsBindingSource2
        '
        Me.DtCompanyDetailsBindingSource2.DataMember = "dtCompanyDetails"
        Me.DtCompanyDetailsBindingSource2.DataSource = Me.dsFreight
        '
        'dsFreight
        '
        Me.dsFreight.DataSetName = "dsFreight"
        Me.dsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtCompanyDetailsBindingSource1
        '
        Me.DtCompanyDetailsBindingSource1.DataMember = "dtCompanyDetails"
        Me.DtCompanyDetailsBindingSource1.DataSource = Me.dsFreight
        '
        'dtCompanyDetailsBindingSource
        '
        Me.dtCompanyDetailsBindingSource.DataMember = "dtCompanyDetails"
        Me.dtCompanyDetailsBindingSource.DataSource = Me.dsFreight
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dtWarehouse"
        ReportDataSource1.Value = Me.dtWarehouseReceiptBindingSource
        ReportDataSource2.Name = "dtCompany"
        ReportDataSource2.Value = Me.dtCompanyDetailsBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptWarehouseReceipt.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 1)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(890, 530)
        Me.ReportViewer1.TabIndex = 0
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'DtWarehouseReceiptBindingSource1
        '
        Me.DtWarehouseReceiptBindingSource1.DataMember = "dtWarehouseReceipt"
        Me.DtWarehouseReceiptBindingSource1.DataSource = Me.dsWarehouse
        '
        'dtWarehouseReceiptBindingSource
        '
        Me.dtWarehouseReceiptBindingSource.DataMember = "dtWarehouseReceipt"
        Me.dtWarehouseReceiptBindingSource.DataSource = Me.dsWarehouse
        '
        'UIWarehouseReceipt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(891, 531)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UIWarehouseReceipt"
        Me.Text = "Warehouse Receipt"
        CType(Me.DtWarehouseReceiptBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsWarehouse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCompanyDetailsBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtWarehouseReceiptBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtWarehouseReceiptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtWarehouseReceiptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsWarehouse As FreightUI.dsWarehouse
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents DtWarehouseReceiptBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtCompanyDetailsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtWarehouseReceiptBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents DtCompanyDetailsBindingSource2 As System.Windows.Forms.BindingSource
End Class
