<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIEstimate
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
        Me.dtEstimateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsOtherExpenses = New FreightUI.dsOtherExpenses()
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.DtCurrencyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TaxesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.dtcreditsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtPackageDescriptionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.rptEstimate = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.MySqlDataAdapter2 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.DtTaxes1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtLeviesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dtEstimateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCurrencyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtcreditsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtPackageDescriptionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtTaxes1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtLeviesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtEstimateBindingSource
        '
        Me.dtEstimateBindingSource.DataMember = "dtEstimate"
        Me.dtEstimateBindingSource.DataSource = Me.dsOtherExpenses
        '
        'dsOtherExpenses
        '
        Me.dsOtherExpenses.DataSetName = "dsOtherExpenses"
        Me.dsOtherExpenses.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtCompanyDetailsBindingSource
        '
        Me.dtCompanyDetailsBindingSource.DataMember = "dtCompanyDetails"
        Me.dtCompanyDetailsBindingSource.DataSource = Me.dsFreight
        '
        'dsFreight
        '
        Me.dsFreight.DataSetName = "dsFreight"
        Me.dsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtCurrencyBindingSource1
        '
        Me.DtCurrencyBindingSource1.DataMember = "dtCurrency"
        Me.DtCurrencyBindingSource1.DataSource = Me.dsFreight
        '
        'TaxesBindingSource
        '
        Me.TaxesBindingSource.DataMember = "Taxes"
        Me.TaxesBindingSource.DataSource = Me.dsInvoice
        '
        'dsInvoice
        '
        Me.dsInvoice.DataSetName = "dsInvoice"
        Me.dsInvoice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtcreditsBindingSource
        '
        Me.dtcreditsBindingSource.DataMember = "dtcredits"
        Me.dtcreditsBindingSource.DataSource = Me.dsInvoice
        '
        'dtPackageDescriptionBindingSource
        '
        Me.dtPackageDescriptionBindingSource.DataMember = "dtPackageDescription"
        Me.dtPackageDescriptionBindingSource.DataSource = Me.dsInvoice
        '
        'dtCurrencyBindingSource
        '
        Me.dtCurrencyBindingSource.DataMember = "dtCurrency"
        Me.dtCurrencyBindingSource.DataSource = Me.dsFreight
        '
        'rptEstimate
        '
        Me.rptEstimate.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsOtherExpenses_dtEstimate"
        ReportDataSource1.Value = Me.dtEstimateBindingSource
        ReportDataSource2.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource2.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource3.Name = "dsFreight_dtCurrency"
        ReportDataSource3.Value = Me.DtCurrencyBindingSource1
        ReportDataSource4.Name = "dsInvoice_Taxes"
        ReportDataSource4.Value = Me.DtTaxes1BindingSource
        ReportDataSource5.Name = "dsInvoice_dtcredits"
        ReportDataSource5.Value = Me.dtcreditsBindingSource
        ReportDataSource6.Name = "dsInvoice_dtPackageDescription"
        ReportDataSource6.Value = Me.dtPackageDescriptionBindingSource
        ReportDataSource7.Name = "dtLevies"
        ReportDataSource7.Value = Me.DtLeviesBindingSource
        Me.rptEstimate.LocalReport.DataSources.Add(ReportDataSource1)
        Me.rptEstimate.LocalReport.DataSources.Add(ReportDataSource2)
        Me.rptEstimate.LocalReport.DataSources.Add(ReportDataSource3)
        Me.rptEstimate.LocalReport.DataSources.Add(ReportDataSource4)
        Me.rptEstimate.LocalReport.DataSources.Add(ReportDataSource5)
        Me.rptEstimate.LocalReport.DataSources.Add(ReportDataSource6)
        Me.rptEstimate.LocalReport.DataSources.Add(ReportDataSource7)
        Me.rptEstimate.LocalReport.ReportEmbeddedResource = "FreightUI.rptEstimate.rdlc"
        Me.rptEstimate.Location = New System.Drawing.Point(0, 0)
        Me.rptEstimate.Name = "rptEstimate"
        Me.rptEstimate.Size = New System.Drawing.Size(812, 522)
        Me.rptEstimate.TabIndex = 0
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'MySqlDataAdapter2
        '
        Me.MySqlDataAdapter2.DeleteCommand = Nothing
        Me.MySqlDataAdapter2.InsertCommand = Nothing
        Me.MySqlDataAdapter2.SelectCommand = Nothing
        Me.MySqlDataAdapter2.UpdateCommand = Nothing
        '
        'DtTaxes1BindingSource
        '
        Me.DtTaxes1BindingSource.DataMember = "dtTaxes1"
        Me.DtTaxes1BindingSource.DataSource = Me.dsInvoice
        '
        'DtLeviesBindingSource
        '
        Me.DtLeviesBindingSource.DataMember = "dtLevies"
        Me.DtLeviesBindingSource.DataSource = Me.dsInvoice
        '
        'UIEstimate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(812, 522)
        Me.Controls.Add(Me.rptEstimate)
        Me.Name = "UIEstimate"
        Me.Text = "Client Estimate"
        CType(Me.dtEstimateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCurrencyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtcreditsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtPackageDescriptionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtTaxes1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtLeviesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rptEstimate As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtEstimateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsOtherExpenses As FreightUI.dsOtherExpenses
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents dtCurrencyBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Private WithEvents MySqlDataAdapter2 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents TaxesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsInvoice As FreightUI.dsInvoice
    Friend WithEvents dtcreditsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtPackageDescriptionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtCurrencyBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtTaxes1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtLeviesBindingSource As System.Windows.Forms.BindingSource
End Class
