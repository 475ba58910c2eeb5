<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIInvoice
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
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
        Dim ReportDataSource14 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.dsInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.dtcreditsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDiscountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DAccounting = New FreightUI.DAccounting()
        Me.dtPackageDescriptionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtWaterMarkBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtBankNameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtContainersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReports = New FreightUI.dsReports()
        Me.DtLeviesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtTaxesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsOtherExpenses = New FreightUI.dsOtherExpenses()
        Me.rptvInvoice = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.MySqlCommand1 = New MySql.Data.MySqlClient.MySqlCommand()
        Me.mysqlSelectCommand1 = New MySql.Data.MySqlClient.MySqlCommand()
        Me.MySqlDataAdapter2 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.dsInvoiceDetail = New FreightUI.dsInvoiceDetail()
        Me.TaxesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFreight = New FreightUI.dsFreight()
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtInvoiceDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtTransitPortBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsInvoicedetails = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsCurrency = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsInvoice = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsCompanyDetails = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtManifestBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtMatchJobBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dsInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtcreditsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDiscountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtPackageDescriptionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtWaterMarkBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBankNameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtContainersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtLeviesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTaxesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoiceDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInvoiceDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTransitPortBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsInvoicedetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCurrency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCompanyDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtManifestBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtMatchJobBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dsInvoiceBindingSource
        '
        Me.dsInvoiceBindingSource.DataMember = "dtTaxes1"
        Me.dsInvoiceBindingSource.DataSource = Me.dsInvoice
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
        'dtPackageDescriptionBindingSource
        '
        Me.dtPackageDescriptionBindingSource.DataMember = "dtPackageDescription"
        Me.dtPackageDescriptionBindingSource.DataSource = Me.dsInvoice
        '
        'dtWaterMarkBindingSource
        '
        Me.dtWaterMarkBindingSource.DataMember = "dtWaterMark"
        Me.dtWaterMarkBindingSource.DataSource = Me.dsInvoice
        '
        'dtBankNameBindingSource
        '
        Me.dtBankNameBindingSource.DataMember = "dtBankName"
        Me.dtBankNameBindingSource.DataSource = Me.DAccounting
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
        'DtLeviesBindingSource
        '
        Me.DtLeviesBindingSource.DataMember = "dtLevies"
        Me.DtLeviesBindingSource.DataSource = Me.dsInvoice
        '
        'dtTaxesBindingSource
        '
        Me.dtTaxesBindingSource.DataMember = "dtTaxes"
        Me.dtTaxesBindingSource.DataSource = Me.dsOtherExpenses
        '
        'dsOtherExpenses
        '
        Me.dsOtherExpenses.DataSetName = "dsOtherExpenses"
        Me.dsOtherExpenses.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'rptvInvoice
        '
        Me.rptvInvoice.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rptvInvoice.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ReportDataSource1.Name = "dsFreight_dtInvoice"
        ReportDataSource1.Value = Me.dtInvoiceBindingSource
        ReportDataSource2.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource2.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource3.Name = "dsFreight_dtInvoiceDetails"
        ReportDataSource3.Value = Me.dtInvoiceDetailsBindingSource
        ReportDataSource4.Name = "dsFreight_dtCurrency"
        ReportDataSource4.Value = Me.dtCurrencyBindingSource
        ReportDataSource5.Name = "dsInvoice_Taxes"
        ReportDataSource5.Value = Me.dsInvoiceBindingSource
        ReportDataSource6.Name = "dsInvoice_dtcredits"
        ReportDataSource6.Value = Me.dtcreditsBindingSource
        ReportDataSource7.Name = "DAccounting_dtDiscount"
        ReportDataSource7.Value = Me.dtDiscountBindingSource
        ReportDataSource8.Name = "dsInvoice_dtPackageDescription"
        ReportDataSource8.Value = Me.dtPackageDescriptionBindingSource
        ReportDataSource9.Name = "dsFreight_dtTransitPort"
        ReportDataSource9.Value = Me.dtTransitPortBindingSource
        ReportDataSource10.Name = "dsInvoice_dtWaterMark"
        ReportDataSource10.Value = Me.dtWaterMarkBindingSource
        ReportDataSource11.Name = "DAccounting_dtBankName"
        ReportDataSource11.Value = Me.dtBankNameBindingSource
        ReportDataSource12.Name = "dsContainers"
        ReportDataSource12.Value = Me.DtContainersBindingSource
        ReportDataSource13.Name = "dsInvoice_dtLevies"
        ReportDataSource13.Value = Me.DtLeviesBindingSource
        ReportDataSource14.Name = "dtMatchJob"
        ReportDataSource14.Value = Me.DtMatchJobBindingSource
        Me.rptvInvoice.LocalReport.DataSources.Add(ReportDataSource1)
        Me.rptvInvoice.LocalReport.DataSources.Add(ReportDataSource2)
        Me.rptvInvoice.LocalReport.DataSources.Add(ReportDataSource3)
        Me.rptvInvoice.LocalReport.DataSources.Add(ReportDataSource4)
        Me.rptvInvoice.LocalReport.DataSources.Add(ReportDataSource5)
        Me.rptvInvoice.LocalReport.DataSources.Add(ReportDataSource6)
        Me.rptvInvoice.LocalReport.DataSources.Add(ReportDataSource7)
        Me.rptvInvoice.LocalReport.DataSources.Add(ReportDataSource8)
        Me.rptvInvoice.LocalReport.DataSources.Add(ReportDataSource9)
        Me.rptvInvoice.LocalReport.DataSources.Add(ReportDataSource10)
        Me.rptvInvoice.LocalReport.DataSources.Add(ReportDataSource11)
        Me.rptvInvoice.LocalReport.DataSources.Add(ReportDataSource12)
        Me.rptvInvoice.LocalReport.DataSources.Add(ReportDataSource13)
        Me.rptvInvoice.LocalReport.DataSources.Add(ReportDataSource14)
        Me.rptvInvoice.LocalReport.ReportEmbeddedResource = "FreightUI.rptInvoice.rdlc"
        Me.rptvInvoice.Location = New System.Drawing.Point(0, 0)
        Me.rptvInvoice.Name = "rptvInvoice"
        Me.rptvInvoice.ShowFindControls = False
        Me.rptvInvoice.Size = New System.Drawing.Size(742, 526)
        Me.rptvInvoice.TabIndex = 0
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Me.MySqlCommand1
        Me.MySqlDataAdapter1.SelectCommand = Me.MySqlCommand1
        Me.MySqlDataAdapter1.UpdateCommand = Me.MySqlCommand1
        '
        'MySqlCommand1
        '
        Me.MySqlCommand1.CacheAge = 0
        Me.MySqlCommand1.Connection = Nothing
        Me.MySqlCommand1.EnableCaching = False
        Me.MySqlCommand1.Transaction = Nothing
        '
        'mysqlSelectCommand1
        '
        Me.mysqlSelectCommand1.CacheAge = 0
        Me.mysqlSelectCommand1.Connection = Nothing
        Me.mysqlSelectCommand1.EnableCaching = False
        Me.mysqlSelectCommand1.Transaction = Nothing
        '
        'MySqlDataAdapter2
        '
        Me.MySqlDataAdapter2.DeleteCommand = Nothing
        Me.MySqlDataAdapter2.InsertCommand = Nothing
        Me.MySqlDataAdapter2.SelectCommand = Me.mysqlSelectCommand1
        Me.MySqlDataAdapter2.UpdateCommand = Nothing
        '
        'dsInvoiceDetail
        '
        Me.dsInvoiceDetail.DataSetName = "dsInvoiceDetail"
        Me.dsInvoiceDetail.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TaxesBindingSource
        '
        Me.TaxesBindingSource.DataMember = "Taxes"
        Me.TaxesBindingSource.DataSource = Me.dsInvoice
        '
        'dtInvoiceBindingSource
        '
        Me.dtInvoiceBindingSource.DataMember = "dtInvoice"
        Me.dtInvoiceBindingSource.DataSource = Me.DsFreight
        '
        'DsFreight
        '
        Me.DsFreight.DataSetName = "dsFreight"
        Me.DsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtCompanyDetailsBindingSource
        '
        Me.dtCompanyDetailsBindingSource.DataMember = "dtCompanyDetails"
        Me.dtCompanyDetailsBindingSource.DataSource = Me.DsFreight
        '
        'dtInvoiceDetailsBindingSource
        '
        Me.dtInvoiceDetailsBindingSource.DataMember = "dtInvoiceDetails"
        Me.dtInvoiceDetailsBindingSource.DataSource = Me.DsFreight
        '
        'dtCurrencyBindingSource
        '
        Me.dtCurrencyBindingSource.DataMember = "dtCurrency"
        Me.dtCurrencyBindingSource.DataSource = Me.DsFreight
        '
        'dtTransitPortBindingSource
        '
        Me.dtTransitPortBindingSource.DataMember = "dtTransitPort"
        Me.dtTransitPortBindingSource.DataSource = Me.DsFreight
        '
        'bsInvoicedetails
        '
        Me.bsInvoicedetails.DataMember = "dtInvoiceDetails"
        Me.bsInvoicedetails.DataSource = Me.DsFreight
        '
        'bsCurrency
        '
        Me.bsCurrency.DataMember = "dtCurrency"
        Me.bsCurrency.DataSource = Me.DsFreight
        '
        'bsInvoice
        '
        Me.bsInvoice.DataMember = "dtInvoice"
        Me.bsInvoice.DataSource = Me.DsFreight
        '
        'bsCompanyDetails
        '
        Me.bsCompanyDetails.DataMember = "dtCompanyDetails"
        Me.bsCompanyDetails.DataSource = Me.DsFreight
        '
        'dtManifestBindingSource
        '
        Me.dtManifestBindingSource.DataMember = "dtManifest"
        Me.dtManifestBindingSource.DataSource = Me.DsFreight
        '
        'DtMatchJobBindingSource
        '
        Me.DtMatchJobBindingSource.DataMember = "dtMatchJob"
        Me.DtMatchJobBindingSource.DataSource = Me.DsFreight
        '
        'UIInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(742, 526)
        Me.Controls.Add(Me.rptvInvoice)
        Me.Name = "UIInvoice"
        Me.Text = "Client Invoice"
        CType(Me.dsInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtcreditsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDiscountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtPackageDescriptionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtWaterMarkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBankNameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtContainersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtLeviesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTaxesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoiceDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInvoiceDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTransitPortBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsInvoicedetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCurrency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCompanyDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtManifestBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtMatchJobBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rptvInvoice As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents bsInvoice As System.Windows.Forms.BindingSource
    Friend WithEvents DsFreight As FreightUI.dsFreight
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents MySqlCommand1 As MySql.Data.MySqlClient.MySqlCommand
    Friend WithEvents mysqlSelectCommand1 As MySql.Data.MySqlClient.MySqlCommand
    Friend WithEvents bsCompanyDetails As System.Windows.Forms.BindingSource
    Friend WithEvents bsInvoicedetails As System.Windows.Forms.BindingSource
    Friend WithEvents dtInvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents MySqlDataAdapter2 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents bsCurrency As System.Windows.Forms.BindingSource
    Friend WithEvents dtManifestBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtInvoiceDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtCurrencyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TaxesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsInvoice As FreightUI.dsInvoice
    Friend WithEvents dsInvoiceDetail As FreightUI.dsInvoiceDetail
    Friend WithEvents dsOtherExpenses As FreightUI.dsOtherExpenses
    Friend WithEvents dtcreditsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDiscountBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DAccounting As FreightUI.DAccounting
    Friend WithEvents dtPackageDescriptionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtTransitPortBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtWaterMarkBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtBankNameBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsInvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtTaxesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtContainersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsReports As FreightUI.dsReports
    Friend WithEvents DtLeviesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtMatchJobBindingSource As System.Windows.Forms.BindingSource

End Class
