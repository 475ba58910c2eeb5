<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIInvoiceTransport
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
        Dim ReportDataSource11 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.dtCurate = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReports1 = New FreightUI.dsReports()
        Me.DtCurrency1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsReports = New FreightUI.dsReports()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource10 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsInvoice = New FreightUI.dsInvoice()
        Me.DtTaxes1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource6 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBankNameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DAccounting = New FreightUI.DAccounting()
        Me.DsFreight = New FreightUI.dsFreight()
        Me.BindingSource5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DsInvoiceDetail = New FreightUI.dsInvoiceDetail()
        Me.dtInvoiceDetailCurrency = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsReportsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreightBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource7 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource8 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource9 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtTaxes1BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtLeviesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dtCurate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReports1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCurrency1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtTaxes1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBankNameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsInvoiceDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInvoiceDetailCurrency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtTaxes1BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtLeviesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtCurate
        '
        Me.dtCurate.DataMember = "dtCurRate"
        Me.dtCurate.DataSource = Me.DsReports1
        '
        'DsReports1
        '
        Me.DsReports1.DataSetName = "dsReports"
        Me.DsReports1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtCurrency1BindingSource
        '
        Me.DtCurrency1BindingSource.DataMember = "dtCurrency1"
        Me.DtCurrency1BindingSource.DataSource = Me.dsReports
        '
        'dsReports
        '
        Me.dsReports.DataSetName = "dsReports"
        Me.dsReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "dtInvoiceCurrency"
        Me.BindingSource1.DataSource = Me.dsReports
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "dtInvoiceDetailsCurrency"
        Me.BindingSource2.DataSource = Me.dsReports
        '
        'BindingSource3
        '
        Me.BindingSource3.DataMember = "dtCompanyDetails"
        Me.BindingSource3.DataSource = Me.dsReports
        '
        'BindingSource4
        '
        Me.BindingSource4.DataMember = "dtDiscount"
        Me.BindingSource4.DataSource = Me.dsReports
        '
        'BindingSource10
        '
        Me.BindingSource10.DataMember = "dtcredits"
        Me.BindingSource10.DataSource = Me.DsInvoice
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
        'BindingSource6
        '
        Me.BindingSource6.DataMember = "dtInvoiceTerms"
        Me.BindingSource6.DataSource = Me.dsReports
        '
        'DtBankNameBindingSource
        '
        Me.DtBankNameBindingSource.DataMember = "dtBankName"
        Me.DtBankNameBindingSource.DataSource = Me.DAccounting
        '
        'DAccounting
        '
        Me.DAccounting.DataSetName = "DAccounting"
        Me.DAccounting.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsFreight
        '
        Me.DsFreight.DataSetName = "dsFreight"
        Me.DsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingSource5
        '
        Me.BindingSource5.DataMember = "dtcredits"
        Me.BindingSource5.DataSource = Me.DsInvoice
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
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsReports_dtCurRate"
        ReportDataSource1.Value = Me.dtCurate
        ReportDataSource2.Name = "dsReports_dtCurrency1"
        ReportDataSource2.Value = Me.DtCurrency1BindingSource
        ReportDataSource3.Name = "dsReports_dtInvoiceCurrency"
        ReportDataSource3.Value = Me.BindingSource1
        ReportDataSource4.Name = "dsReports_dtInvoiceDetailsCurrency"
        ReportDataSource4.Value = Me.BindingSource2
        ReportDataSource5.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource5.Value = Me.BindingSource3
        ReportDataSource6.Name = "dsReports_dtDiscount"
        ReportDataSource6.Value = Me.BindingSource4
        ReportDataSource7.Name = "dsInvoice_dtcredits"
        ReportDataSource7.Value = Me.BindingSource10
        ReportDataSource8.Name = "dsTaxes"
        ReportDataSource8.Value = Me.DtTaxes1BindingSource1
        ReportDataSource9.Name = "dsReports_dtInvoiceTerms"
        ReportDataSource9.Value = Me.BindingSource6
        ReportDataSource10.Name = "DAccounting_dtBankName"
        ReportDataSource10.Value = Me.DtBankNameBindingSource
        ReportDataSource11.Name = "dsLevies"
        ReportDataSource11.Value = Me.DtLeviesBindingSource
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
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource11)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptInvoiceTransport.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(775, 450)
        Me.ReportViewer1.TabIndex = 0
        '
        'DsInvoiceDetail
        '
        Me.DsInvoiceDetail.DataSetName = "dsInvoiceDetail"
        Me.DsInvoiceDetail.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtInvoiceDetailCurrency
        '
        Me.dtInvoiceDetailCurrency.DataMember = "dtInvoiceDetailsCurrency"
        Me.dtInvoiceDetailCurrency.DataSource = Me.DsInvoiceDetail
        '
        'dsReportsBindingSource
        '
        Me.dsReportsBindingSource.DataMember = "dtCurRate"
        Me.dsReportsBindingSource.DataSource = GetType(FreightUI.dsReports)
        '
        'dsFreightBindingSource
        '
        Me.dsFreightBindingSource.DataMember = "dtCompanyDetails"
        Me.dsFreightBindingSource.DataSource = GetType(FreightUI.dsFreight)
        '
        'BindingSource7
        '
        Me.BindingSource7.DataMember = "dtInvoiceCurrency"
        Me.BindingSource7.DataSource = Me.dsReports
        '
        'BindingSource8
        '
        Me.BindingSource8.DataMember = "dtInvoiceCurrency"
        Me.BindingSource8.DataSource = Me.dsReports
        '
        'BindingSource9
        '
        Me.BindingSource9.DataMember = "dtInvoiceDetailsCurrency"
        Me.BindingSource9.DataSource = Me.dsReports
        '
        'DtTaxes1BindingSource1
        '
        Me.DtTaxes1BindingSource1.DataMember = "dtTaxes1"
        Me.DtTaxes1BindingSource1.DataSource = Me.DsInvoice
        '
        'DtLeviesBindingSource
        '
        Me.DtLeviesBindingSource.DataMember = "dtLevies"
        Me.DtLeviesBindingSource.DataSource = Me.DsInvoice
        '
        'UIInvoiceTransport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(775, 450)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UIInvoiceTransport"
        Me.Text = "Client Transport Invoice"
        CType(Me.dtCurate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReports1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCurrency1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtTaxes1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBankNameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsInvoiceDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInvoiceDetailCurrency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtTaxes1BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtLeviesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtInvoiceDetailsCurrencyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsReports As FreightUI.dsReports
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtInvoiceCurrencyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtcreditsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDiscountBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtCurRateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TaxesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtCurrencyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtInvoiceTaxesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtInvoiceTermsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtTaxesInvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtCurate As System.Windows.Forms.BindingSource
    Friend WithEvents DsReports1 As FreightUI.dsReports
    Friend WithEvents DtCurrency1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DsInvoiceDetail As FreightUI.dsInvoiceDetail
    Friend WithEvents dtInvoiceDetailCurrency As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents DsFreight As FreightUI.dsFreight
    Friend WithEvents BindingSource4 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource5 As System.Windows.Forms.BindingSource
    Friend WithEvents DsInvoice As FreightUI.dsInvoice
    Friend WithEvents DtTaxes1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource6 As System.Windows.Forms.BindingSource
    Friend WithEvents dsReportsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreightBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource7 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource8 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource9 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource10 As System.Windows.Forms.BindingSource
    Friend WithEvents DtBankNameBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DAccounting As FreightUI.DAccounting
    Friend WithEvents DtTaxes1BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtLeviesBindingSource As System.Windows.Forms.BindingSource
End Class
