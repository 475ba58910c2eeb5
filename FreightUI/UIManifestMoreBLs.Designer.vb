<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIManifestMoreBLs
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
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dtManifest1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtForwardingAgent1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtManifestBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtForwardingAgentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtManifest2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtManifestGwt2BLsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dtManifest1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtForwardingAgent1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtManifestBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtForwardingAgentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtManifest2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtManifestGwt2BLsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dsFreight_dtManifest1"
        ReportDataSource1.Value = Me.dtManifest1BindingSource
        ReportDataSource2.Name = "dsFreight_dtForwardingAgent1"
        ReportDataSource2.Value = Me.dtForwardingAgent1BindingSource
        ReportDataSource3.Name = "dsFreight_dtManifest"
        ReportDataSource3.Value = Me.dtManifestBindingSource
        ReportDataSource4.Name = "dsFreight_dtForwardingAgent"
        ReportDataSource4.Value = Me.dtForwardingAgentBindingSource
        ReportDataSource5.Name = "dsFreight_dtManifest2"
        ReportDataSource5.Value = Me.dtManifest2BindingSource
        ReportDataSource6.Name = "dsFreight_dtManifestGwt2BLs"
        ReportDataSource6.Value = Me.dtManifestGwt2BLsBindingSource
        ReportDataSource7.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource7.Value = Me.dtCompanyDetailsBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptManifestMoreBLs.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(-1, -1)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(869, 468)
        Me.ReportViewer1.TabIndex = 0
        '
        'dtManifest1BindingSource
        '
        Me.dtManifest1BindingSource.DataMember = "dtManifest1"
        Me.dtManifest1BindingSource.DataSource = Me.dsFreight
        '
        'dsFreight
        '
        Me.dsFreight.DataSetName = "dsFreight"
        Me.dsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtForwardingAgent1BindingSource
        '
        Me.dtForwardingAgent1BindingSource.DataMember = "dtForwardingAgent1"
        Me.dtForwardingAgent1BindingSource.DataSource = Me.dsFreight
        '
        'dtManifestBindingSource
        '
        Me.dtManifestBindingSource.DataMember = "dtManifest"
        Me.dtManifestBindingSource.DataSource = Me.dsFreight
        '
        'dtForwardingAgentBindingSource
        '
        Me.dtForwardingAgentBindingSource.DataMember = "dtForwardingAgent"
        Me.dtForwardingAgentBindingSource.DataSource = Me.dsFreight
        '
        'dtManifest2BindingSource
        '
        Me.dtManifest2BindingSource.DataMember = "dtManifest2"
        Me.dtManifest2BindingSource.DataSource = Me.dsFreight
        '
        'dtManifestGwt2BLsBindingSource
        '
        Me.dtManifestGwt2BLsBindingSource.DataMember = "dtManifestGwt2BLs"
        Me.dtManifestGwt2BLsBindingSource.DataSource = Me.dsFreight
        '
        'dtCompanyDetailsBindingSource
        '
        Me.dtCompanyDetailsBindingSource.DataMember = "dtCompanyDetails"
        Me.dtCompanyDetailsBindingSource.DataSource = Me.dsFreight
        '
        'UIManifestMoreBLs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(866, 465)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UIManifestMoreBLs"
        Me.Text = "UIManifestMoreBLs"
        CType(Me.dtManifest1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtForwardingAgent1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtManifestBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtForwardingAgentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtManifest2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtManifestGwt2BLsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtManifest1BindingSource As BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents dtForwardingAgent1BindingSource As BindingSource
    Friend WithEvents dtManifestBindingSource As BindingSource
    Friend WithEvents dtForwardingAgentBindingSource As BindingSource
    Friend WithEvents dtManifest2BindingSource As BindingSource
    Friend WithEvents dtManifestGwt2BLsBindingSource As BindingSource
    Friend WithEvents dtCompanyDetailsBindingSource As BindingSource
End Class
