<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIManifestShipper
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
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource8 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource9 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.dtManifestBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtPackageVehiclesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtPackageItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtContainerVehiclesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtForwardingAgentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtHousesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtHouseShippersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtManifestShippersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dtManifestBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtPackageVehiclesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtPackageItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtContainerVehiclesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtForwardingAgentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtHousesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtHouseShippersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtManifestShippersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        ReportDataSource7.Name = "dsFreight_dtHouses"
        ReportDataSource7.Value = Me.dtHousesBindingSource
        ReportDataSource8.Name = "dsFreight_dtHouseShippers"
        ReportDataSource8.Value = Me.dtHouseShippersBindingSource
        ReportDataSource9.Name = "dsFreight_dtManifestShippers"
        ReportDataSource9.Value = Me.dtManifestShippersBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptManifestShippers.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Padding = New System.Windows.Forms.Padding(20, 0, 20, 20)
        Me.ReportViewer1.Size = New System.Drawing.Size(763, 591)
        Me.ReportViewer1.TabIndex = 1
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'dtManifestBindingSource
        '
        Me.dtManifestBindingSource.DataMember = "dtManifest"
        Me.dtManifestBindingSource.DataSource = Me.dsFreight
        '
        'dsFreight
        '
        Me.dsFreight.DataSetName = "dsFreight"
        Me.dsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'dtHousesBindingSource
        '
        Me.dtHousesBindingSource.DataMember = "dtHouses"
        Me.dtHousesBindingSource.DataSource = Me.dsFreight
        '
        'dtHouseShippersBindingSource
        '
        Me.dtHouseShippersBindingSource.DataMember = "dtHouseShippers"
        Me.dtHouseShippersBindingSource.DataSource = Me.dsFreight
        '
        'dtManifestShippersBindingSource
        '
        Me.dtManifestShippersBindingSource.DataMember = "dtManifestShippers"
        Me.dtManifestShippersBindingSource.DataSource = Me.dsFreight
        '
        'UIManifestShipper
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(763, 591)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UIManifestShipper"
        Me.Text = "Manifest House Shipper"
        CType(Me.dtManifestBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtPackageVehiclesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtPackageItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtContainerVehiclesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtForwardingAgentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtHousesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtHouseShippersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtManifestShippersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtManifestBindingSource As BindingSource
    Friend WithEvents dsFreight As dsFreight
    Friend WithEvents dtCompanyDetailsBindingSource As BindingSource
    Friend WithEvents dtPackageVehiclesBindingSource As BindingSource
    Friend WithEvents dtPackageItemsBindingSource As BindingSource
    Friend WithEvents dtContainerVehiclesBindingSource As BindingSource
    Friend WithEvents dtForwardingAgentBindingSource As BindingSource
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents dtHousesBindingSource As BindingSource
    Friend WithEvents dtHouseShippersBindingSource As BindingSource
    Friend WithEvents dtManifestShippersBindingSource As BindingSource
End Class
