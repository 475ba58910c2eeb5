<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIInvoiceCurrency1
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
        Dim ReportDataSource12 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource13 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.dtInvoiceDetailsCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoiceDetail = New FreightUI.dsInvoiceDetail()
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtInvoiceCurrencyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.dtcreditsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDiscountBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DAccounting = New FreightUI.DAccounting()
        Me.dtCurRateBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtTaxes1BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtContainersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsReports = New FreightUI.dsReports()
        Me.dtPkgDescriptionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtBankNameBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtPackageItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtBankNameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtTaxes1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtInvoiceDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDiscountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCurRateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsInvoiceDetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsReportsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtInvoiceCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtcreditsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtLeviesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dtInvoiceDetailsCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoiceDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInvoiceCurrencyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtcreditsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDiscountBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCurRateBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTaxes1BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtContainersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtPkgDescriptionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBankNameBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtPackageItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBankNameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTaxes1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInvoiceDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDiscountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCurRateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoiceDetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInvoiceCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtcreditsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtLeviesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtInvoiceDetailsCurrencyBindingSource
        '
        Me.dtInvoiceDetailsCurrencyBindingSource.DataMember = "dtInvoiceDetailsCurrency"
        Me.dtInvoiceDetailsCurrencyBindingSource.DataSource = Me.dsInvoiceDetail
        '
        'dsInvoiceDetail
        '
        Me.dsInvoiceDetail.DataSetName = "dsInvoiceDetail"
        Me.dsInvoiceDetail.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'dtInvoiceCurrencyBindingSource1
        '
        Me.dtInvoiceCurrencyBindingSource1.DataMember = "dtInvoiceCurrency"
        Me.dtInvoiceCurrencyBindingSource1.DataSource = Me.dsInvoice
        '
        'dsInvoice
        '
        Me.dsInvoice.DataSetName = "dsInvoice"
        Me.dsInvoice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtcreditsBindingSource1
        '
        Me.dtcreditsBindingSource1.DataMember = "dtcredits"
        Me.dtcreditsBindingSource1.DataSource = Me.dsInvoice
        '
        'dtDiscountBindingSource1
        '
        Me.dtDiscountBindingSource1.DataMember = "dtDiscount"
        Me.dtDiscountBindingSource1.DataSource = Me.DAccounting
        '
        'DAccounting
        '
        Me.DAccounting.DataSetName = "DAccounting"
        Me.DAccounting.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtCurRateBindingSource1
        '
        Me.dtCurRateBindingSource1.DataMember = "dtCurRate"
        Me.dtCurRateBindingSource1.DataSource = Me.dsInvoiceDetail
        '
        'dtTaxes1BindingSource1
        '
        Me.dtTaxes1BindingSource1.DataMember = "dtTaxes1"
        Me.dtTaxes1BindingSource1.DataSource = Me.dsInvoice
        '
        'dtContainersBindingSource
        '
        Me.dtContainersBindingSource.DataMember = "dtContainers"
        Me.dtContainersBindingSource.DataSource = Me.dsReports
        '
        'dsReports
        '
        Me.dsReports.DataSetName = "dsReports"
        Me.dsReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtPkgDescriptionBindingSource
        '
        Me.dtPkgDescriptionBindingSource.DataMember = "dtPkgDescription"
        Me.dtPkgDescriptionBindingSource.DataSource = Me.dsInvoice
        '
        'dtBankNameBindingSource1
        '
        Me.dtBankNameBindingSource1.DataMember = "dtBankName"
        Me.dtBankNameBindingSource1.DataSource = Me.DAccounting
        '
        'dtCurrencyBindingSource
        '
        Me.dtCurrencyBindingSource.DataMember = "dtCurrency"
        Me.dtCurrencyBindingSource.DataSource = Me.dsFreight
        '
        'dtPackageItemsBindingSource
        '
        Me.dtPackageItemsBindingSource.DataMember = "dtPackageItems"
        Me.dtPackageItemsBindingSource.DataSource = Me.dsFreight
        '
        'dtBankNameBindingSource
        '
        Me.dtBankNameBindingSource.DataMember = "dtBankName"
        Me.dtBankNameBindingSource.DataSource = Me.DAccounting
        '
        'dtTaxes1BindingSource
        '
        Me.dtTaxes1BindingSource.DataMember = "dtTaxes1"
        Me.dtTaxes1BindingSource.DataSource = GetType(FreightUI.dsInvoice)
        '
        'dtInvoiceDetailsBindingSource
        '
        Me.dtInvoiceDetailsBindingSource.DataMember = "dtInvoiceDetails"
        Me.dtInvoiceDetailsBindingSource.DataSource = Me.dsInvoiceDetail
        '
        'dtDiscountBindingSource
        '
        Me.dtDiscountBindingSource.DataMember = "dtDiscount"
        Me.dtDiscountBindingSource.DataSource = Me.DAccounting
        '
        'dtCurRateBindingSource
        '
        Me.dtCurRateBindingSource.DataMember = "dtCurRate"
        Me.dtCurRateBindingSource.DataSource = Me.dsInvoiceDetail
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
        ReportDataSource1.Name = "dsInvoiceDetail_dtInvoiceDetailsCurrency"
        ReportDataSource1.Value = Me.dtInvoiceDetailsCurrencyBindingSource
        ReportDataSource2.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource2.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource3.Name = "dsInvoice_dtInvoiceCurrency"
        ReportDataSource3.Value = Me.dtInvoiceCurrencyBindingSource1
        ReportDataSource4.Name = "dsInvoice_dtcredits"
        ReportDataSource4.Value = Me.dtcreditsBindingSource1
        ReportDataSource5.Name = "DAccounting_dtDiscount"
        ReportDataSource5.Value = Me.dtDiscountBindingSource1
        ReportDataSource6.Name = "dsInvoiceDetail_dtCurRate"
        ReportDataSource6.Value = Me.dtCurRateBindingSource1
        ReportDataSource7.Name = "dsTaxes"
        ReportDataSource7.Value = Me.dtTaxes1BindingSource1
        ReportDataSource8.Name = "dsContainers"
        ReportDataSource8.Value = Me.dtContainersBindingSource
        ReportDataSource9.Name = "dsinv_dtPkgDescr"
        ReportDataSource9.Value = Me.dtPkgDescriptionBindingSource
        ReportDataSource10.Name = "DAccounting_dtBank"
        ReportDataSource10.Value = Me.dtBankNameBindingSource1
        ReportDataSource11.Name = "dsFreight_dtCurrency"
        ReportDataSource11.Value = Me.dtCurrencyBindingSource
        ReportDataSource12.Name = "dsFreight_dtPackageItems"
        ReportDataSource12.Value = Me.dtPackageItemsBindingSource
        ReportDataSource13.Name = "dsLevies"
        ReportDataSource13.Value = Me.dtLeviesBindingSource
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
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource12)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource13)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptInvoiceCurrency1.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(775, 450)
        Me.ReportViewer1.TabIndex = 0
        '
        'dsInvoiceDetailBindingSource
        '
        Me.dsInvoiceDetailBindingSource.DataMember = "dtInvoiceDetailsCurrency"
        Me.dsInvoiceDetailBindingSource.DataSource = GetType(FreightUI.dsInvoiceDetail)
        '
        'dsReportsBindingSource
        '
        Me.dsReportsBindingSource.DataMember = "dtContainers"
        Me.dsReportsBindingSource.DataSource = GetType(FreightUI.dsReports)
        '
        'dtInvoiceCurrencyBindingSource
        '
        Me.dtInvoiceCurrencyBindingSource.DataMember = "dtInvoiceCurrency"
        Me.dtInvoiceCurrencyBindingSource.DataSource = Me.dsInvoice
        '
        'dtcreditsBindingSource
        '
        Me.dtcreditsBindingSource.DataMember = "dtcredits"
        Me.dtcreditsBindingSource.DataSource = Me.dsInvoice
        '
        'dsInvoiceBindingSource
        '
        Me.dsInvoiceBindingSource.DataMember = "dtInvoiceCurrency"
        Me.dsInvoiceBindingSource.DataSource = GetType(FreightUI.dsInvoice)
        '
        'dtLeviesBindingSource
        '
        Me.dtLeviesBindingSource.DataMember = "dtLevies"
        Me.dtLeviesBindingSource.DataSource = Me.dsInvoice
        '
        'UIInvoiceCurrency1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(775, 450)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UIInvoiceCurrency1"
        Me.Text = "Invoice Multi-Currency"
        CType(Me.dtInvoiceDetailsCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoiceDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInvoiceCurrencyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtcreditsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDiscountBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCurRateBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTaxes1BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtContainersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtPkgDescriptionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBankNameBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtPackageItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBankNameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTaxes1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInvoiceDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDiscountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCurRateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoiceDetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInvoiceCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtcreditsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtLeviesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtInvoiceDetailsCurrencyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsInvoiceDetail As FreightUI.dsInvoiceDetail
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents dtInvoiceCurrencyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsInvoice As FreightUI.dsInvoice
    Friend WithEvents dtcreditsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDiscountBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DAccounting As FreightUI.DAccounting
    Friend WithEvents dtCurRateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtTaxes1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtContainersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsReports As FreightUI.dsReports
    Friend WithEvents dsInvoiceDetailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsInvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsReportsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtInvoiceDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtInvoiceCurrencyBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtcreditsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtDiscountBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtCurRateBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtPkgDescriptionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtBankNameBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtTaxes1BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtBankNameBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtCurrencyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtPackageItemsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtLeviesBindingSource As System.Windows.Forms.BindingSource
End Class
