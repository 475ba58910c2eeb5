<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIWarehousePackages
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
        Me.DtWarehousePackagesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsReports = New FreightUI.dsReports()
        Me.DtCompanyDetailsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dtWarehousePackagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtTotalExportsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.DsWarehouse = New FreightUI.dsWarehouse()
        Me.DsWarehouseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtWarehousePackagesBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DtWarehousePackagesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtWarehousePackagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTotalExportsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsWarehouse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsWarehouseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtWarehousePackagesBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DtWarehousePackagesBindingSource1
        '
        Me.DtWarehousePackagesBindingSource1.DataMember = "dtWarehousePackages"
        Me.DtWarehousePackagesBindingSource1.DataSource = Me.dsReports
        '
        'dsReports
        '
        Me.dsReports.DataSetName = "dsReports"
        Me.dsReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtCompanyDetailsBindingSource1
        '
        Me.DtCompanyDetailsBindingSource1.DataMember = "dtCompanyDetails"
        Me.DtCompanyDetailsBindingSource1.DataSource = Me.dsFreight
        '
        'dsFreight
        '
        Me.dsFreight.DataSetName = "dsFreight"
        Me.dsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dtWarehousePackages"
        ReportDataSource1.Value = Me.DtWarehousePackagesBindingSource2
        ReportDataSource2.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource2.Value = Me.DtCompanyDetailsBindingSource1
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptWarehousePackages.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(900, 479)
        Me.ReportViewer1.TabIndex = 0
        '
        'dtWarehousePackagesBindingSource
        '
        Me.dtWarehousePackagesBindingSource.DataMember = "dtWarehousePackages"
        Me.dtWarehousePackagesBindingSource.DataSource = Me.dsReports
        '
        'dtCompanyDetailsBindingSource
        '
        Me.dtCompanyDetailsBindingSource.DataMember = "dtCompanyDetails"
        Me.dtCompanyDetailsBindingSource.DataSource = Me.dsFreight
        '
        'dtTotalExportsBindingSource
        '
        Me.dtTotalExportsBindingSource.DataMember = "dtTotalExports"
        Me.dtTotalExportsBindingSource.DataSource = Me.dsReports
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'DsWarehouse
        '
        Me.DsWarehouse.DataSetName = "dsWarehouse"
        Me.DsWarehouse.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsWarehouseBindingSource
        '
        Me.DsWarehouseBindingSource.DataSource = Me.DsWarehouse
        Me.DsWarehouseBindingSource.Position = 0
        '
        'DtWarehousePackagesBindingSource2
        '
        Me.DtWarehousePackagesBindingSource2.DataMember = "dtWarehousePackages"
        Me.DtWarehousePackagesBindingSource2.DataSource = Me.DsWarehouse
        '
        'UIWarehousePackages
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 479)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UIWarehousePackages"
        Me.Text = "UIWarehousePackages"
        CType(Me.DtWarehousePackagesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtWarehousePackagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTotalExportsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsWarehouse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsWarehouseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtWarehousePackagesBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtWarehousePackagesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsReports As FreightUI.dsReports
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents dtTotalExportsBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents DtWarehousePackagesBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtCompanyDetailsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtWarehousePackagesBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents DsWarehouse As FreightUI.dsWarehouse
    Friend WithEvents DsWarehouseBindingSource As System.Windows.Forms.BindingSource
End Class
