<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UIInvoiceCover1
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.dsReportsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoiceDetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreightBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DsReports = New FreightUI.dsReports()
        Me.DtInvoiceCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtInvoiceDetailsCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsInvoiceDetail = New FreightUI.dsInvoiceDetail()
        Me.DtCurRateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFreight = New FreightUI.dsFreight()
        Me.DtCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsInvoice = New FreightUI.dsInvoice()
        Me.DtTaxes1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoiceDetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtInvoiceCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtInvoiceDetailsCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsInvoiceDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCurRateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtTaxes1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dsReportsBindingSource
        '
        Me.dsReportsBindingSource.DataMember = "dsReports"
        '
        'dsInvoiceDetailBindingSource
        '
        Me.dsInvoiceDetailBindingSource.DataMember = "dtCurRate"
        Me.dsInvoiceDetailBindingSource.DataSource = GetType(FreightUI.dsInvoiceDetail)
        '
        'dsInvoiceBindingSource
        '
        Me.dsInvoiceBindingSource.DataMember = "dtTaxes1"
        Me.dsInvoiceBindingSource.DataSource = GetType(FreightUI.dsInvoice)
        '
        'dsFreightBindingSource
        '
        Me.dsFreightBindingSource.DataMember = "dtCompanyDetails"
        Me.dsFreightBindingSource.DataSource = GetType(FreightUI.dsFreight)
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsInvoice"
        ReportDataSource1.Value = Me.DtInvoiceCurrencyBindingSource
        ReportDataSource2.Name = "dsInvoiceDetails"
        ReportDataSource2.Value = Me.DtInvoiceDetailsCurrencyBindingSource
        ReportDataSource3.Name = "dsCurRate"
        ReportDataSource3.Value = Me.DtCurRateBindingSource
        ReportDataSource4.Name = "dsCurrency"
        ReportDataSource4.Value = Me.DtCurrencyBindingSource
        ReportDataSource5.Name = "dsInvoiceTaxes"
        ReportDataSource5.Value = Me.DtTaxes1BindingSource
        ReportDataSource6.Name = "dsCompany"
        ReportDataSource6.Value = Me.DtCompanyDetailsBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptClientInvoiceSummary.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(563, 436)
        Me.ReportViewer1.TabIndex = 0
        '
        'DsReports
        '
        Me.DsReports.DataSetName = "dsReports"
        Me.DsReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtInvoiceCurrencyBindingSource
        '
        Me.DtInvoiceCurrencyBindingSource.DataMember = "dtInvoiceCurrency"
        Me.DtInvoiceCurrencyBindingSource.DataSource = Me.DsReports
        '
        'DtInvoiceDetailsCurrencyBindingSource
        '
        Me.DtInvoiceDetailsCurrencyBindingSource.DataMember = "dtInvoiceDetailsCurrency"
        Me.DtInvoiceDetailsCurrencyBindingSource.DataSource = Me.DsReports
        '
        'DsInvoiceDetail
        '
        Me.DsInvoiceDetail.DataSetName = "dsInvoiceDetail"
        Me.DsInvoiceDetail.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtCurRateBindingSource
        '
        Me.DtCurRateBindingSource.DataMember = "dtCurRate"
        Me.DtCurRateBindingSource.DataSource = Me.DsInvoiceDetail
        '
        'DsFreight
        '
        Me.DsFreight.DataSetName = "dsFreight"
        Me.DsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtCurrencyBindingSource
        '
        Me.DtCurrencyBindingSource.DataMember = "dtCurrency"
        Me.DtCurrencyBindingSource.DataSource = Me.DsFreight
        '
        'DsInvoice
        '
        Me.DsInvoice.DataSetName = "dsInvoice"
        Me.DsInvoice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtTaxes1BindingSource
        '
        Me.DtTaxes1BindingSource.DataMember = "dtTaxes1"
        Me.DtTaxes1BindingSource.DataSource = Me.DsInvoice
        '
        'DtCompanyDetailsBindingSource
        '
        Me.DtCompanyDetailsBindingSource.DataMember = "dtCompanyDetails"
        Me.DtCompanyDetailsBindingSource.DataSource = Me.DsFreight
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'UIInvoiceCover1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(563, 436)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UIInvoiceCover1"
        Me.Text = "UIInvoiceCover1"
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoiceDetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtInvoiceCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtInvoiceDetailsCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsInvoiceDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCurRateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtTaxes1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dsReportsBindingSource As BindingSource
    Friend WithEvents dsInvoiceDetailBindingSource As BindingSource
    Friend WithEvents dsInvoiceBindingSource As BindingSource
    Friend WithEvents dsFreightBindingSource As BindingSource
    Friend WithEvents DtInvoiceCurrencyBindingSource As BindingSource
    Friend WithEvents DsReports As dsReports
    Friend WithEvents DtInvoiceDetailsCurrencyBindingSource As BindingSource
    Friend WithEvents DtCurRateBindingSource As BindingSource
    Friend WithEvents DsInvoiceDetail As dsInvoiceDetail
    Friend WithEvents DtCurrencyBindingSource As BindingSource
    Friend WithEvents DsFreight As dsFreight
    Friend WithEvents DtTaxes1BindingSource As BindingSource
    Friend WithEvents DsInvoice As dsInvoice
    Friend WithEvents DtCompanyDetailsBindingSource As BindingSource
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
End Class
