<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIPackageInvoice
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
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtOutgoingPackagesInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.dtcreditsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDiscountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DAccounting = New FreightUI.DAccounting()
        Me.dsInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoiceDetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DAccountingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreightBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtContainersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReports = New FreightUI.dsReports()
        Me.DtBankNameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtPackageItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dtInvoiceCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtTaxes1BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtTaxes1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtOutgoingPackagesInvoiceBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCurrencyInvoiceDetailBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoiceDetail = New FreightUI.dsInvoiceDetail()
        Me.dtCurRateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCurrencyInvoiceDetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtInvoiceDetailsCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCurRateBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtTaxes1BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBankNameBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtOutgoingPackagesInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtcreditsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDiscountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoiceDetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAccountingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtContainersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBankNameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtPackageItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInvoiceCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtTaxes1BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtTaxes1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtOutgoingPackagesInvoiceBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCurrencyInvoiceDetailBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoiceDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCurRateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCurrencyInvoiceDetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInvoiceDetailsCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCurRateBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtTaxes1BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBankNameBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'dtOutgoingPackagesInvoiceBindingSource
        '
        Me.dtOutgoingPackagesInvoiceBindingSource.DataMember = "dtOutgoingPackagesInvoice"
        Me.dtOutgoingPackagesInvoiceBindingSource.DataSource = Me.dsInvoice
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
        'dtDiscountBindingSource
        '
        Me.dtDiscountBindingSource.DataMember = "dtDiscount"
        Me.dtDiscountBindingSource.DataSource = Me.DAccounting
        '
        'DAccounting
        '
        Me.DAccounting.DataSetName = "DAccounting"
        Me.DAccounting.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dsInvoiceBindingSource
        '
        Me.dsInvoiceBindingSource.DataMember = "dsInvoice"
        '
        'dsInvoiceDetailBindingSource
        '
        Me.dsInvoiceDetailBindingSource.DataMember = "dsInvoiceDetail"
        '
        'DAccountingBindingSource
        '
        Me.DAccountingBindingSource.DataMember = "DAccounting"
        '
        'dsFreightBindingSource
        '
        Me.dsFreightBindingSource.DataMember = "dsFreight"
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
        'DtBankNameBindingSource
        '
        Me.DtBankNameBindingSource.DataMember = "dtBankName"
        Me.DtBankNameBindingSource.DataSource = Me.DAccounting
        '
        'DtCurrencyBindingSource
        '
        Me.DtCurrencyBindingSource.DataMember = "dtCurrency"
        Me.DtCurrencyBindingSource.DataSource = Me.dsFreight
        '
        'DtPackageItemsBindingSource
        '
        Me.DtPackageItemsBindingSource.DataMember = "dtPackageItems"
        Me.DtPackageItemsBindingSource.DataSource = Me.dsFreight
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
        ReportDataSource1.Value = Me.DtCurrencyInvoiceDetailBindingSource1
        ReportDataSource2.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource2.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource3.Name = "dsInvoice_dtInvoiceCurrency"
        ReportDataSource3.Value = Me.DtOutgoingPackagesInvoiceBindingSource1
        ReportDataSource4.Name = "dsInvoice_dtcredits"
        ReportDataSource4.Value = Me.dtcreditsBindingSource
        ReportDataSource5.Name = "DAccounting_dtDiscount"
        ReportDataSource5.Value = Me.dtDiscountBindingSource
        ReportDataSource6.Name = "dsInvoiceDetail_dtCurRate"
        ReportDataSource6.Value = Me.dtCurRateBindingSource
        ReportDataSource7.Name = "dsTaxes"
        ReportDataSource7.Value = Me.DtTaxes1BindingSource2
        ReportDataSource8.Name = "dsInvoicedetail_dtcurate"
        ReportDataSource8.Value = Me.DtCurRateBindingSource1
        ReportDataSource9.Name = "DAccounting_dtBankName"
        ReportDataSource9.Value = Me.DtBankNameBindingSource1
        ReportDataSource10.Name = "dsFreight_dtCurrency"
        ReportDataSource10.Value = Me.DtCurrencyBindingSource
        ReportDataSource11.Name = "dsFreight_dtPackageItems"
        ReportDataSource11.Value = Me.DtPackageItemsBindingSource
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
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptPackageInvoice.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(775, 450)
        Me.ReportViewer1.TabIndex = 0
        '
        'dtInvoiceCurrencyBindingSource
        '
        Me.dtInvoiceCurrencyBindingSource.DataMember = "dtInvoiceCurrency"
        Me.dtInvoiceCurrencyBindingSource.DataSource = Me.dsInvoice
        '
        'DtTaxes1BindingSource1
        '
        Me.DtTaxes1BindingSource1.DataMember = "dtTaxes1"
        Me.DtTaxes1BindingSource1.DataSource = Me.dsInvoice
        '
        'DtTaxes1BindingSource
        '
        Me.DtTaxes1BindingSource.DataMember = "dtTaxes1"
        Me.DtTaxes1BindingSource.DataSource = GetType(FreightUI.dsInvoice)
        '
        'DtOutgoingPackagesInvoiceBindingSource1
        '
        Me.DtOutgoingPackagesInvoiceBindingSource1.DataMember = "dtOutgoingPackagesInvoice"
        Me.DtOutgoingPackagesInvoiceBindingSource1.DataSource = Me.dsInvoice
        '
        'DtCurrencyInvoiceDetailBindingSource1
        '
        Me.DtCurrencyInvoiceDetailBindingSource1.DataMember = "dtCurrencyInvoiceDetail"
        Me.DtCurrencyInvoiceDetailBindingSource1.DataSource = Me.dsInvoiceDetail
        '
        'dsInvoiceDetail
        '
        Me.dsInvoiceDetail.DataSetName = "dsInvoiceDetail"
        Me.dsInvoiceDetail.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtCurRateBindingSource
        '
        Me.dtCurRateBindingSource.DataMember = "dtCurRate"
        Me.dtCurRateBindingSource.DataSource = Me.dsInvoiceDetail
        '
        'dtCurrencyInvoiceDetailBindingSource
        '
        Me.dtCurrencyInvoiceDetailBindingSource.DataMember = "dtCurrencyInvoiceDetail"
        Me.dtCurrencyInvoiceDetailBindingSource.DataSource = Me.dsInvoiceDetail
        '
        'dtInvoiceDetailsCurrencyBindingSource
        '
        Me.dtInvoiceDetailsCurrencyBindingSource.DataMember = "dtInvoiceDetailsCurrency"
        Me.dtInvoiceDetailsCurrencyBindingSource.DataSource = Me.dsInvoiceDetail
        '
        'DtCurRateBindingSource1
        '
        Me.DtCurRateBindingSource1.DataMember = "dtCurRate"
        Me.DtCurRateBindingSource1.DataSource = Me.dsInvoiceDetail
        '
        'DtTaxes1BindingSource2
        '
        Me.DtTaxes1BindingSource2.DataMember = "dtTaxes1"
        Me.DtTaxes1BindingSource2.DataSource = Me.dsInvoice
        '
        'DtBankNameBindingSource1
        '
        Me.DtBankNameBindingSource1.DataMember = "dtBankName"
        Me.DtBankNameBindingSource1.DataSource = Me.DAccounting
        '
        'UIPackageInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(775, 450)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UIPackageInvoice"
        Me.Text = "Warehouse Invoice"
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtOutgoingPackagesInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtcreditsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDiscountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoiceDetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAccountingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtContainersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBankNameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtPackageItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInvoiceCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtTaxes1BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtTaxes1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtOutgoingPackagesInvoiceBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCurrencyInvoiceDetailBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoiceDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCurRateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCurrencyInvoiceDetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInvoiceDetailsCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCurRateBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtTaxes1BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBankNameBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents DtCurRateBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtTaxes1BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtBankNameBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtCurrencyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtPackageItemsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtCurrencyInvoiceDetailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtOutgoingPackagesInvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsInvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsInvoiceDetailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DAccountingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreightBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtCurrencyInvoiceDetailBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtOutgoingPackagesInvoiceBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtTaxes1BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents DtBankNameBindingSource1 As System.Windows.Forms.BindingSource
End Class
