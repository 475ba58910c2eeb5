<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UIManifestLess
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.MySqlCommand1 = New MySql.Data.MySqlClient.MySqlCommand()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtManifestBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtPackageVehiclesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtPackageItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtContainerVehiclesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtForwardingAgentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtManifestBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtPackageVehiclesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtPackageItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtContainerVehiclesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtForwardingAgentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Me.MySqlCommand1
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'MySqlCommand1
        '
        Me.MySqlCommand1.Connection = Nothing
        Me.MySqlCommand1.Transaction = Nothing
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource2.Name = "dsFreight_dtManifest"
        ReportDataSource2.Value = Me.dtManifestBindingSource
        ReportDataSource3.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource3.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource4.Name = "dsFreight_dtPackageVehicles"
        ReportDataSource4.Value = Me.dtPackageVehiclesBindingSource
        ReportDataSource5.Name = "dsFreight_dtPackageItems"
        ReportDataSource5.Value = Me.dtPackageItemsBindingSource
        ReportDataSource6.Name = "dsFreight_dtContainerVehicles"
        ReportDataSource6.Value = Me.dtContainerVehiclesBindingSource
        ReportDataSource7.Name = "dsFreight_dtForwardingAgent"
        ReportDataSource7.Value = Me.dtForwardingAgentBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptManifestLess.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(885, 511)
        Me.ReportViewer1.TabIndex = 0
        '
        'dsFreight
        '
        Me.dsFreight.DataSetName = "dsFreight"
        Me.dsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtManifestBindingSource
        '
        Me.dtManifestBindingSource.DataMember = "dtManifest"
        Me.dtManifestBindingSource.DataSource = Me.dsFreight
        '
        'dtCompanyDetailsBindingSource
        '
        Me.dtCompanyDetailsBindingSource.DataMember = "dtCompanyDetails"
        Me.dtCompanyDetailsBindingSource.DataSource = Me.dsFreight
        '
        'dtPackageVehiclesBindingSource
        '
        Me.dtPackageVehiclesBindingSource.DataMember = "dtPackageVehicles"
        Me.dtPackageVehiclesBindingSource.DataSource = Me.dsFreight
        '
        'dtPackageItemsBindingSource
        '
        Me.dtPackageItemsBindingSource.DataMember = "dtPackageItems"
        Me.dtPackageItemsBindingSource.DataSource = Me.dsFreight
        '
        'dtContainerVehiclesBindingSource
        '
        Me.dtContainerVehiclesBindingSource.DataMember = "dtContainerVehicles"
        Me.dtContainerVehiclesBindingSource.DataSource = Me.dsFreight
        '
        'dtForwardingAgentBindingSource
        '
        Me.dtForwardingAgentBindingSource.DataMember = "dtForwardingAgent"
        Me.dtForwardingAgentBindingSource.DataSource = Me.dsFreight
        '
        'UIManifestLess
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(885, 511)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UIManifestLess"
        Me.Text = "UIManifestLess"
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtManifestBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtPackageVehiclesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtPackageItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtContainerVehiclesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtForwardingAgentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents MySqlCommand1 As MySql.Data.MySqlClient.MySqlCommand
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtManifestBindingSource As BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents dtCompanyDetailsBindingSource As BindingSource
    Friend WithEvents dtPackageVehiclesBindingSource As BindingSource
    Friend WithEvents dtPackageItemsBindingSource As BindingSource
    Friend WithEvents dtContainerVehiclesBindingSource As BindingSource
    Friend WithEvents dtForwardingAgentBindingSource As BindingSource
End Class
