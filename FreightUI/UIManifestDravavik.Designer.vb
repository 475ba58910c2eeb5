<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIManifestDravavik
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
        Me.dtManifestBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.dsNorrarix = New FreightUI.dsNorrarix()
        Me.dtTtransManifestBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtTtransManifestBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dtManifestBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsNorrarix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTtransManifestBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtTtransManifestBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsNorrarix_dtTtransManifest"
        ReportDataSource1.Value = Me.DtTtransManifestBindingSource1
        ReportDataSource2.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource2.Value = Me.dtCompanyDetailsBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptManifestDravavik.rdlc"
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
        'dsNorrarix
        '
        Me.dsNorrarix.DataSetName = "dsNorrarix"
        Me.dsNorrarix.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtTtransManifestBindingSource
        '
        Me.dtTtransManifestBindingSource.DataMember = "dtTtransManifest"
        Me.dtTtransManifestBindingSource.DataSource = Me.dsNorrarix
        '
        'DtTtransManifestBindingSource1
        '
        Me.DtTtransManifestBindingSource1.DataMember = "dtTtransManifest"
        Me.DtTtransManifestBindingSource1.DataSource = Me.dsNorrarix
        '
        'UIManifestDravavik
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(763, 591)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UIManifestDravavik"
        Me.Text = "Manifest House Shipper"
        CType(Me.dtManifestBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsNorrarix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTtransManifestBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtTtransManifestBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtManifestBindingSource As BindingSource
    Friend WithEvents dsFreight As dsFreight
    Friend WithEvents dtCompanyDetailsBindingSource As BindingSource
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents dtTtransManifestBindingSource As BindingSource
    Friend WithEvents dsNorrarix As dsNorrarix
    Friend WithEvents DtTtransManifestBindingSource1 As BindingSource
End Class
