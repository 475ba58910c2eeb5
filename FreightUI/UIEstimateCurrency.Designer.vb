<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIEstimateCurrency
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
        Dim ReportDataSource10 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.DtInvoiceDetailsCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsInvoiceDetail = New FreightUI.dsInvoiceDetail()
        Me.DtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFreight = New FreightUI.dsFreight()
        Me.DtInvoiceCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsInvoice = New FreightUI.dsInvoice()
        Me.DtcreditsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCurRateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtTaxes1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtContainersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReports = New FreightUI.dsReports()
        Me.DtCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtPackageItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtLeviesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoiceDetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreightBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsReportsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        CType(Me.DtInvoiceDetailsCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsInvoiceDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtInvoiceCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtcreditsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCurRateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtTaxes1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtContainersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtPackageItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtLeviesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoiceDetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DtInvoiceDetailsCurrencyBindingSource
        '
        Me.DtInvoiceDetailsCurrencyBindingSource.DataMember = "dtInvoiceDetailsCurrency"
        Me.DtInvoiceDetailsCurrencyBindingSource.DataSource = Me.DsInvoiceDetail
        '
        'DsInvoiceDetail
        '
        Me.DsInvoiceDetail.DataSetName = "dsInvoiceDetail"
        Me.DsInvoiceDetail.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtCompanyDetailsBindingSource
        '
        Me.DtCompanyDetailsBindingSource.DataMember = "dtCompanyDetails"
        Me.DtCompanyDetailsBindingSource.DataSource = Me.DsFreight
        '
        'DsFreight
        '
        Me.DsFreight.DataSetName = "dsFreight"
        Me.DsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtInvoiceCurrencyBindingSource
        '
        Me.DtInvoiceCurrencyBindingSource.DataMember = "dtInvoiceCurrency"
        Me.DtInvoiceCurrencyBindingSource.DataSource = Me.DsInvoice
        '
        'DsInvoice
        '
        Me.DsInvoice.DataSetName = "dsInvoice"
        Me.DsInvoice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtcreditsBindingSource
        '
        Me.DtcreditsBindingSource.DataMember = "dtcredits"
        Me.DtcreditsBindingSource.DataSource = Me.DsInvoice
        '
        'DtCurRateBindingSource
        '
        Me.DtCurRateBindingSource.DataMember = "dtCurRate"
        Me.DtCurRateBindingSource.DataSource = Me.DsInvoiceDetail
        '
        'DtTaxes1BindingSource
        '
        Me.DtTaxes1BindingSource.DataMember = "dtTaxes1"
        Me.DtTaxes1BindingSource.DataSource = Me.DsInvoice
        '
        'DtContainersBindingSource
        '
        Me.DtContainersBindingSource.DataMember = "dtContainers"
        Me.DtContainersBindingSource.DataSource = Me.DsReports
        '
        'DsReports
        '
        Me.DsReports.DataSetName = "dsReports"
        Me.DsReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtCurrencyBindingSource
        '
        Me.DtCurrencyBindingSource.DataMember = "dtCurrency"
        Me.DtCurrencyBindingSource.DataSource = Me.DsFreight
        '
        'DtPackageItemsBindingSource
        '
        Me.DtPackageItemsBindingSource.DataMember = "dtPackageItems"
        Me.DtPackageItemsBindingSource.DataSource = Me.DsFreight
        '
        'DtLeviesBindingSource
        '
        Me.DtLeviesBindingSource.DataMember = "dtLevies"
        Me.DtLeviesBindingSource.DataSource = Me.DsInvoice
        '
        'dsInvoiceDetailBindingSource
        '
        Me.dsInvoiceDetailBindingSource.DataMember = "dtInvoiceDetailsCurrency"
        Me.dsInvoiceDetailBindingSource.DataSource = GetType(FreightUI.dsInvoiceDetail)
        '
        'dsFreightBindingSource
        '
        Me.dsFreightBindingSource.DataMember = "dtCompanyDetails"
        Me.dsFreightBindingSource.DataSource = GetType(FreightUI.dsFreight)
        '
        'dsInvoiceBindingSource
        '
        Me.dsInvoiceBindingSource.DataMember = "dtInvoiceCurrency"
        Me.dsInvoiceBindingSource.DataSource = GetType(FreightUI.dsInvoice)
        '
        'dsReportsBindingSource
        '
        Me.dsReportsBindingSource.DataMember = "dtContainers"
        Me.dsReportsBindingSource.DataSource = GetType(FreightUI.dsReports)
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsInvoiceDetail_dtInvoiceDetailsCurrency"
        ReportDataSource1.Value = Me.DtInvoiceDetailsCurrencyBindingSource
        ReportDataSource2.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource2.Value = Me.DtCompanyDetailsBindingSource
        ReportDataSource3.Name = "dsInvoice_dtInvoiceCurrency"
        ReportDataSource3.Value = Me.DtInvoiceCurrencyBindingSource
        ReportDataSource4.Name = "dsInvoice_dtcredits"
        ReportDataSource4.Value = Me.DtcreditsBindingSource
        ReportDataSource5.Name = "dsInvoiceDetail_dtCurRate"
        ReportDataSource5.Value = Me.DtCurRateBindingSource
        ReportDataSource6.Name = "dsTaxes"
        ReportDataSource6.Value = Me.DtTaxes1BindingSource
        ReportDataSource7.Name = "dsContainers"
        ReportDataSource7.Value = Me.DtContainersBindingSource
        ReportDataSource8.Name = "dsFreight_dtCurrency"
        ReportDataSource8.Value = Me.DtCurrencyBindingSource
        ReportDataSource9.Name = "dsFreight_dtPackageItems"
        ReportDataSource9.Value = Me.DtPackageItemsBindingSource
        ReportDataSource10.Name = "dsLevies"
        ReportDataSource10.Value = Me.DtLeviesBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptEstimateCurrencyFCQuotation.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(826, 509)
        Me.ReportViewer1.TabIndex = 1
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'UIEstimateCurrency
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(826, 509)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UIEstimateCurrency"
        Me.Text = "Estimate: Quantity, Rate and Currency"
        CType(Me.DtInvoiceDetailsCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsInvoiceDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtInvoiceCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtcreditsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCurRateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtTaxes1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtContainersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtPackageItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtLeviesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoiceDetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dsInvoiceDetailBindingSource As BindingSource
    Friend WithEvents dsFreightBindingSource As BindingSource
    Friend WithEvents dsInvoiceBindingSource As BindingSource
    Friend WithEvents dsReportsBindingSource As BindingSource
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents DtInvoiceDetailsCurrencyBindingSource As BindingSource
    Friend WithEvents DsInvoiceDetail As dsInvoiceDetail
    Friend WithEvents DtCompanyDetailsBindingSource As BindingSource
    Friend WithEvents DsFreight As dsFreight
    Friend WithEvents DtInvoiceCurrencyBindingSource As BindingSource
    Friend WithEvents DsInvoice As dsInvoice
    Friend WithEvents DtcreditsBindingSource As BindingSource
    Friend WithEvents DtCurRateBindingSource As BindingSource
    Friend WithEvents DtTaxes1BindingSource As BindingSource
    Friend WithEvents DtContainersBindingSource As BindingSource
    Friend WithEvents DsReports As dsReports
    Friend WithEvents DtCurrencyBindingSource As BindingSource
    Friend WithEvents DtPackageItemsBindingSource As BindingSource
    Friend WithEvents DtLeviesBindingSource As BindingSource
End Class
