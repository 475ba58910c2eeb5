<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIInvoiceLX300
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
        Dim ReportDataSource14 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.dtInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtInvoiceDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TaxesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.dtTaxesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsOtherExpenses = New FreightUI.dsOtherExpenses()
        Me.dtcreditsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDiscountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DAccounting = New FreightUI.DAccounting()
        Me.dtPackageDescriptionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtTransitPortBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtWaterMarkBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtBankNameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.rptvInvoice = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsInvoiceDetail = New FreightUI.dsInvoiceDetail()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.MySqlDataAdapter2 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        CType(Me.dtInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInvoiceDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTaxesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtcreditsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDiscountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtPackageDescriptionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTransitPortBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtWaterMarkBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBankNameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoiceDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtInvoiceBindingSource
        '
        Me.dtInvoiceBindingSource.DataMember = "dtInvoice"
        Me.dtInvoiceBindingSource.DataSource = Me.dsFreight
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
        'dtInvoiceDetailsBindingSource
        '
        Me.dtInvoiceDetailsBindingSource.DataMember = "dtInvoiceDetails"
        Me.dtInvoiceDetailsBindingSource.DataSource = Me.dsFreight
        '
        'dtCurrencyBindingSource
        '
        Me.dtCurrencyBindingSource.DataMember = "dtCurrency"
        Me.dtCurrencyBindingSource.DataSource = Me.dsFreight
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
        'dtTransitPortBindingSource
        '
        Me.dtTransitPortBindingSource.DataMember = "dtTransitPort"
        Me.dtTransitPortBindingSource.DataSource = Me.dsFreight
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
        'rptvInvoice
        '
        Me.rptvInvoice.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsFreight_dtInvoice"
        ReportDataSource1.Value = Me.dtInvoiceBindingSource
        ReportDataSource2.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource2.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource3.Name = "dsFreight_dtInvoiceDetails"
        ReportDataSource3.Value = Me.dtInvoiceDetailsBindingSource
        ReportDataSource4.Name = "dsFreight_dtCurrency"
        ReportDataSource4.Value = Me.dtCurrencyBindingSource
        ReportDataSource5.Name = "dsInvoice_Taxes"
        ReportDataSource5.Value = Me.TaxesBindingSource
        ReportDataSource6.Name = "dsInvoiceDetail_dtInvoiceDetails"
        ReportDataSource6.Value = Me.dtInvoiceDetailsBindingSource
        ReportDataSource7.Name = "dsOtherExpenses_dtTaxes"
        ReportDataSource7.Value = Me.dtTaxesBindingSource
        ReportDataSource8.Name = "dsInvoice_dtcredits"
        ReportDataSource8.Value = Me.dtcreditsBindingSource
        ReportDataSource9.Name = "DAccounting_dtDiscount"
        ReportDataSource9.Value = Me.dtDiscountBindingSource
        ReportDataSource10.Name = "dsInvoice_dtPackageDescription"
        ReportDataSource10.Value = Me.dtPackageDescriptionBindingSource
        ReportDataSource11.Name = "dsInvoice_dtInvoice"
        ReportDataSource11.Value = Me.dtInvoiceBindingSource
        ReportDataSource12.Name = "dsFreight_dtTransitPort"
        ReportDataSource12.Value = Me.dtTransitPortBindingSource
        ReportDataSource13.Name = "dsInvoice_dtWaterMark"
        ReportDataSource13.Value = Me.dtWaterMarkBindingSource
        ReportDataSource14.Name = "DAccounting_dtBankName"
        ReportDataSource14.Value = Me.dtBankNameBindingSource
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
        Me.rptvInvoice.LocalReport.ReportEmbeddedResource = "FreightUI.rptInvoiceLX300.rdlc"
        Me.rptvInvoice.Location = New System.Drawing.Point(0, 0)
        Me.rptvInvoice.Name = "rptvInvoice"
        Me.rptvInvoice.Size = New System.Drawing.Size(811, 533)
        Me.rptvInvoice.TabIndex = 0
        '
        'dsInvoiceDetail
        '
        Me.dsInvoiceDetail.DataSetName = "dsInvoiceDetail"
        Me.dsInvoiceDetail.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'UIInvoiceLX300
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(811, 533)
        Me.Controls.Add(Me.rptvInvoice)
        Me.Name = "UIInvoiceLX300"
        Me.Text = "Invoice LX300"
        CType(Me.dtInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInvoiceDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTaxesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtcreditsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDiscountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtPackageDescriptionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTransitPortBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtWaterMarkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBankNameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoiceDetail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents rptvInvoice As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtInvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtInvoiceDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtCurrencyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TaxesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsInvoice As FreightUI.dsInvoice
    Friend WithEvents dtTaxesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsOtherExpenses As FreightUI.dsOtherExpenses
    Friend WithEvents dtcreditsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDiscountBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DAccounting As FreightUI.DAccounting
    Friend WithEvents dtPackageDescriptionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtTransitPortBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtWaterMarkBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsInvoiceDetail As FreightUI.dsInvoiceDetail
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Private WithEvents MySqlDataAdapter2 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents dtBankNameBindingSource As System.Windows.Forms.BindingSource
End Class
