<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIManifest
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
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
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.dtManifestBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFreight = New FreightUI.dsFreight()
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtPackageVehiclesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtPackageItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtContainerVehiclesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtForwardingAgentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlCommand1 = New MySql.Data.MySqlClient.MySqlCommand()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.bsManifest = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsCompany = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dtManifestBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtPackageVehiclesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtPackageItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtContainerVehiclesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtForwardingAgentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsManifest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtManifestBindingSource
        '
        Me.dtManifestBindingSource.DataMember = "dtManifest"
        Me.dtManifestBindingSource.DataSource = Me.DsFreight
        '
        'DsFreight
        '
        Me.DsFreight.DataSetName = "dsFreight"
        Me.DsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtCompanyDetailsBindingSource
        '
        Me.dtCompanyDetailsBindingSource.DataMember = "dtCompanyDetails"
        Me.dtCompanyDetailsBindingSource.DataSource = Me.DsFreight
        '
        'dtPackageVehiclesBindingSource
        '
        Me.dtPackageVehiclesBindingSource.DataMember = "dtPackageVehicles"
        Me.dtPackageVehiclesBindingSource.DataSource = Me.DsFreight
        '
        'dtPackageItemsBindingSource
        '
        Me.dtPackageItemsBindingSource.DataMember = "dtPackageItems"
        Me.dtPackageItemsBindingSource.DataSource = Me.DsFreight
        '
        'dtContainerVehiclesBindingSource
        '
        Me.dtContainerVehiclesBindingSource.DataMember = "dtContainerVehicles"
        Me.dtContainerVehiclesBindingSource.DataSource = Me.DsFreight
        '
        'dtForwardingAgentBindingSource
        '
        Me.dtForwardingAgentBindingSource.DataMember = "dtForwardingAgent"
        Me.dtForwardingAgentBindingSource.DataSource = Me.DsFreight
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsFreight_dtManifest"
        ReportDataSource1.Value = Me.dtManifestBindingSource
        ReportDataSource2.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource2.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource3.Name = "dsFreight_dtPackageVehicles"
        ReportDataSource3.Value = Me.dtPackageVehiclesBindingSource
        ReportDataSource4.Name = "dsFreight_dtPackageItems"
        ReportDataSource4.Value = Me.dtPackageItemsBindingSource
        ReportDataSource5.Name = "dsFreight_dtContainerVehicles"
        ReportDataSource5.Value = Me.dtContainerVehiclesBindingSource
        ReportDataSource6.Name = "dsFreight_dtForwardingAgent"
        ReportDataSource6.Value = Me.dtForwardingAgentBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptManifest.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Padding = New System.Windows.Forms.Padding(20, 0, 20, 20)
        Me.ReportViewer1.Size = New System.Drawing.Size(889, 578)
        Me.ReportViewer1.TabIndex = 0
        '
        'MySqlCommand1
        '
        Me.MySqlCommand1.Connection = Nothing
        Me.MySqlCommand1.Transaction = Nothing
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Me.MySqlCommand1
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'bsManifest
        '
        Me.bsManifest.DataMember = "dtManifest"
        Me.bsManifest.DataSource = Me.DsFreight
        '
        'bsCompany
        '
        Me.bsCompany.DataMember = "dtCompanyDetails"
        Me.bsCompany.DataSource = Me.DsFreight
        '
        'UIManifest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(889, 578)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UIManifest"
        Me.Text = "Manifest"
        CType(Me.dtManifestBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtPackageVehiclesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtPackageItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtContainerVehiclesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtForwardingAgentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsManifest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCompany, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents bsManifest As BindingSource
    Friend WithEvents MySqlCommand1 As MySql.Data.MySqlClient.MySqlCommand
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents DsFreight As dsFreight
    Friend WithEvents dtManifestBindingSource As BindingSource
    Friend WithEvents bsCompany As BindingSource
    Friend WithEvents dtCompanyDetailsBindingSource As BindingSource
    Friend WithEvents dtContainerVehiclesBindingSource As BindingSource
    Friend WithEvents dtPackageVehiclesBindingSource As BindingSource
    Friend WithEvents dtPackageItemsBindingSource As BindingSource
    Friend WithEvents dtForwardingAgentBindingSource As BindingSource
End Class
