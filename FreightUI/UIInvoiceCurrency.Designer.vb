<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIInvoiceCurrency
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
        Dim ReportDataSource15 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource16 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource17 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource18 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource19 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource20 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource21 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource22 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource23 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource24 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource25 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource26 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.dtInvoiceDetailsCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoiceDetail = New FreightUI.dsInvoiceDetail()
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtInvoiceCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.dtcreditsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDiscountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DAccounting = New FreightUI.DAccounting()
        Me.dtCurRateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtTaxes1BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtContainersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReports = New FreightUI.dsReports()
        Me.DtCurRateBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBankNameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtPackageItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtLeviesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtTaxes1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        CType(Me.dtInvoiceDetailsCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoiceDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInvoiceCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtcreditsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDiscountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCurRateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtTaxes1BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtContainersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCurRateBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBankNameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtPackageItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtLeviesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtTaxes1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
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
        'dtInvoiceCurrencyBindingSource
        '
        Me.dtInvoiceCurrencyBindingSource.DataMember = "dtInvoiceCurrency"
        Me.dtInvoiceCurrencyBindingSource.DataSource = Me.dsInvoice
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
        'dtCurRateBindingSource
        '
        Me.dtCurRateBindingSource.DataMember = "dtCurRate"
        Me.dtCurRateBindingSource.DataSource = Me.dsInvoiceDetail
        '
        'DtTaxes1BindingSource1
        '
        Me.DtTaxes1BindingSource1.DataMember = "dtTaxes1"
        Me.DtTaxes1BindingSource1.DataSource = Me.dsInvoice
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
        'DtCurRateBindingSource1
        '
        Me.DtCurRateBindingSource1.DataMember = "dtCurRate"
        Me.DtCurRateBindingSource1.DataSource = Me.dsInvoiceDetail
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
        'DtLeviesBindingSource
        '
        Me.DtLeviesBindingSource.DataMember = "dtLevies"
        Me.DtLeviesBindingSource.DataSource = Me.dsInvoice
        '
        'DtTaxes1BindingSource
        '
        Me.DtTaxes1BindingSource.DataMember = "dtTaxes1"
        Me.DtTaxes1BindingSource.DataSource = GetType(FreightUI.dsInvoice)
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
        ReportDataSource3.Value = Me.dtInvoiceCurrencyBindingSource
        ReportDataSource4.Name = "dsInvoice_dtcredits"
        ReportDataSource4.Value = Me.dtcreditsBindingSource
        ReportDataSource5.Name = "DAccounting_dtDiscount"
        ReportDataSource5.Value = Me.dtDiscountBindingSource
        ReportDataSource6.Name = "dsInvoiceDetail_dtCurRate"
        ReportDataSource6.Value = Me.dtCurRateBindingSource
        ReportDataSource7.Name = "dsTaxes"
        ReportDataSource7.Value = Me.DtTaxes1BindingSource1
        ReportDataSource8.Name = "dsContainers"
        ReportDataSource8.Value = Me.DtContainersBindingSource
        ReportDataSource9.Name = "dsInvoicedetail_dtcurate"
        ReportDataSource9.Value = Me.DtCurRateBindingSource1
        ReportDataSource10.Name = "DAccounting_dtBankName"
        ReportDataSource10.Value = Me.DtBankNameBindingSource
        ReportDataSource11.Name = "dsFreight_dtCurrency"
        ReportDataSource11.Value = Me.DtCurrencyBindingSource
        ReportDataSource12.Name = "dsFreight_dtPackageItems"
        ReportDataSource12.Value = Me.DtPackageItemsBindingSource
        ReportDataSource13.Name = "dsLevies"
        ReportDataSource13.Value = Me.DtLeviesBindingSource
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
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptInvoiceCurrency.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(781, 418)
        Me.ReportViewer1.TabIndex = 0
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(795, 450)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ReportViewer2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(787, 424)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Invoice Format 1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource14.Name = "dsInvoiceDetail_dtInvoiceDetailsCurrency"
        ReportDataSource14.Value = Me.dtInvoiceDetailsCurrencyBindingSource
        ReportDataSource15.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource15.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource16.Name = "dsInvoice_dtInvoiceCurrency"
        ReportDataSource16.Value = Me.dtInvoiceCurrencyBindingSource
        ReportDataSource17.Name = "dsInvoice_dtcredits"
        ReportDataSource17.Value = Me.dtcreditsBindingSource
        ReportDataSource18.Name = "DAccounting_dtDiscount"
        ReportDataSource18.Value = Me.dtDiscountBindingSource
        ReportDataSource19.Name = "dsInvoiceDetail_dtCurRate"
        ReportDataSource19.Value = Me.dtCurRateBindingSource
        ReportDataSource20.Name = "dsTaxes"
        ReportDataSource20.Value = Me.DtTaxes1BindingSource1
        ReportDataSource21.Name = "dsContainers"
        ReportDataSource21.Value = Me.DtContainersBindingSource
        ReportDataSource22.Name = "dsInvoicedetail_dtcurate"
        ReportDataSource22.Value = Me.DtCurRateBindingSource1
        ReportDataSource23.Name = "DAccounting_dtBankName"
        ReportDataSource23.Value = Me.DtBankNameBindingSource
        ReportDataSource24.Name = "dsFreight_dtCurrency"
        ReportDataSource24.Value = Me.DtCurrencyBindingSource
        ReportDataSource25.Name = "dsFreight_dtPackageItems"
        ReportDataSource25.Value = Me.DtPackageItemsBindingSource
        ReportDataSource26.Name = "dsLevies"
        ReportDataSource26.Value = Me.DtLeviesBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource14)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource15)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource16)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource17)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource18)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource19)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource20)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource21)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource22)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource23)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource24)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource25)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource26)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "FreightUI.rptInvoiceCurrencyfc.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.ServerReport.BearerToken = Nothing
        Me.ReportViewer2.Size = New System.Drawing.Size(781, 418)
        Me.ReportViewer2.TabIndex = 1
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ReportViewer1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(787, 424)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Invoice Format 2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'UIInvoiceCurrency
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(795, 450)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "UIInvoiceCurrency"
        Me.Text = "Invoice Multi-Currency"
        CType(Me.dtInvoiceDetailsCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoiceDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInvoiceCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtcreditsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDiscountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCurRateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtTaxes1BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtContainersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCurRateBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBankNameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtPackageItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtLeviesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtTaxes1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtInvoiceDetailsCurrencyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsInvoiceDetail As FreightUI.dsInvoiceDetail
    Friend WithEvents dtCompanyDetailsBindingSource As BindingSource
    Friend WithEvents dsFreight As dsFreight
    Friend WithEvents dtInvoiceCurrencyBindingSource As BindingSource
    Friend WithEvents dsInvoice As dsInvoice
    Friend WithEvents dtcreditsBindingSource As BindingSource
    Friend WithEvents dtDiscountBindingSource As BindingSource
    Friend WithEvents DAccounting As DAccounting
    Friend WithEvents dtCurRateBindingSource As BindingSource
    Friend WithEvents DtTaxes1BindingSource As BindingSource
    Friend WithEvents DtContainersBindingSource As BindingSource
    Friend WithEvents DsReports As dsReports
    Friend WithEvents DtCurRateBindingSource1 As BindingSource
    Friend WithEvents DtTaxes1BindingSource1 As BindingSource
    Friend WithEvents DtBankNameBindingSource As BindingSource
    Friend WithEvents DtCurrencyBindingSource As BindingSource
    Friend WithEvents DtPackageItemsBindingSource As BindingSource
    Friend WithEvents DtLeviesBindingSource As BindingSource
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TabPage2 As TabPage
End Class
