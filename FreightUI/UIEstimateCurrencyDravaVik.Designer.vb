<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIEstimateCurrencyDravaVik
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
        Me.DtInvoiceDetailsCurrencyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsInvoiceDetail = New FreightUI.dsInvoiceDetail()
        Me.DtCompanyDetailsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFreight = New FreightUI.dsFreight()
        Me.DtInvoiceCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsInvoice = New FreightUI.dsInvoice()
        Me.dsInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCurRateBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtTaxes1BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsReportsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreightBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtUserBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsPettyCash = New FreightUI.dsPettyCash()
        Me.DtInvoiceDetailsCurrencyBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCompanyDetailsBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtInvoiceCurrencyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoiceDetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtTaxes1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtUserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCurrencyBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtInvoiceDetailsCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtcreditsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCurRateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtContainersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReports = New FreightUI.dsReports()
        Me.DtPackageItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.DtInvoiceDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCurrencyInvoiceDetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.DtCurrencyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtLeviesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtLeviesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DtInvoiceDetailsCurrencyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsInvoiceDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtInvoiceCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCurRateBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtTaxes1BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtUserBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsPettyCash, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtInvoiceDetailsCurrencyBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCompanyDetailsBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtInvoiceCurrencyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoiceDetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtTaxes1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtUserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCurrencyBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtInvoiceDetailsCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtcreditsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCurRateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtContainersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtPackageItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtInvoiceDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCurrencyInvoiceDetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage2.SuspendLayout()
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage1.SuspendLayout()
        CType(Me.DtCurrencyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtLeviesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtLeviesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DtInvoiceDetailsCurrencyBindingSource1
        '
        Me.DtInvoiceDetailsCurrencyBindingSource1.DataMember = "dtInvoiceDetailsCurrency"
        Me.DtInvoiceDetailsCurrencyBindingSource1.DataSource = Me.DsInvoiceDetail
        '
        'DsInvoiceDetail
        '
        Me.DsInvoiceDetail.DataSetName = "dsInvoiceDetail"
        Me.DsInvoiceDetail.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtCompanyDetailsBindingSource1
        '
        Me.DtCompanyDetailsBindingSource1.DataMember = "dtCompanyDetails"
        Me.DtCompanyDetailsBindingSource1.DataSource = Me.DsFreight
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
        'dsInvoiceBindingSource
        '
        Me.dsInvoiceBindingSource.DataMember = "dtInvoiceCurrency"
        Me.dsInvoiceBindingSource.DataSource = GetType(FreightUI.dsInvoice)
        '
        'DtCurRateBindingSource1
        '
        Me.DtCurRateBindingSource1.DataMember = "dtCurRate"
        Me.DtCurRateBindingSource1.DataSource = Me.DsInvoiceDetail
        '
        'DtTaxes1BindingSource1
        '
        Me.DtTaxes1BindingSource1.DataMember = "dtTaxes1"
        Me.DtTaxes1BindingSource1.DataSource = Me.DsInvoice
        '
        'dsReportsBindingSource
        '
        Me.dsReportsBindingSource.DataMember = "dtContainers"
        Me.dsReportsBindingSource.DataSource = GetType(FreightUI.dsReports)
        '
        'dsFreightBindingSource
        '
        Me.dsFreightBindingSource.DataMember = "dtCompanyDetails"
        Me.dsFreightBindingSource.DataSource = GetType(FreightUI.dsFreight)
        '
        'DtUserBindingSource1
        '
        Me.DtUserBindingSource1.DataMember = "dtUser"
        Me.DtUserBindingSource1.DataSource = Me.dsPettyCash
        '
        'dsPettyCash
        '
        Me.dsPettyCash.DataSetName = "dsPettyCash"
        Me.dsPettyCash.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtInvoiceDetailsCurrencyBindingSource2
        '
        Me.DtInvoiceDetailsCurrencyBindingSource2.DataMember = "dtInvoiceDetailsCurrency"
        Me.DtInvoiceDetailsCurrencyBindingSource2.DataSource = Me.DsInvoiceDetail
        '
        'DtCompanyDetailsBindingSource2
        '
        Me.DtCompanyDetailsBindingSource2.DataMember = "dtCompanyDetails"
        Me.DtCompanyDetailsBindingSource2.DataSource = Me.DsFreight
        '
        'DtInvoiceCurrencyBindingSource1
        '
        Me.DtInvoiceCurrencyBindingSource1.DataMember = "dtInvoiceCurrency"
        Me.DtInvoiceCurrencyBindingSource1.DataSource = Me.DsInvoice
        '
        'dsInvoiceDetailBindingSource
        '
        Me.dsInvoiceDetailBindingSource.DataMember = "dtInvoiceDetailsCurrency"
        Me.dsInvoiceDetailBindingSource.DataSource = GetType(FreightUI.dsInvoiceDetail)
        '
        'DtTaxes1BindingSource
        '
        Me.DtTaxes1BindingSource.DataMember = "dtTaxes1"
        Me.DtTaxes1BindingSource.DataSource = Me.DsInvoice
        '
        'dtUserBindingSource
        '
        Me.dtUserBindingSource.DataMember = "dtUser"
        Me.dtUserBindingSource.DataSource = Me.dsPettyCash
        '
        'DtCurrencyBindingSource2
        '
        Me.DtCurrencyBindingSource2.DataMember = "dtCurrency"
        Me.DtCurrencyBindingSource2.DataSource = Me.DsInvoice
        '
        'DtCurrencyBindingSource
        '
        Me.DtCurrencyBindingSource.DataMember = "dtCurrency"
        Me.DtCurrencyBindingSource.DataSource = Me.DsFreight
        '
        'DtInvoiceDetailsCurrencyBindingSource
        '
        Me.DtInvoiceDetailsCurrencyBindingSource.DataMember = "dtInvoiceDetailsCurrency"
        Me.DtInvoiceDetailsCurrencyBindingSource.DataSource = Me.DsInvoiceDetail
        '
        'DtCompanyDetailsBindingSource
        '
        Me.DtCompanyDetailsBindingSource.DataMember = "dtCompanyDetails"
        Me.DtCompanyDetailsBindingSource.DataSource = Me.DsFreight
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
        'DtPackageItemsBindingSource
        '
        Me.DtPackageItemsBindingSource.DataMember = "dtPackageItems"
        Me.DtPackageItemsBindingSource.DataSource = Me.DsFreight
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsInvoiceDetail_dtInvoiceDetailsCurrency"
        ReportDataSource1.Value = Me.DtInvoiceDetailsCurrencyBindingSource1
        ReportDataSource2.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource2.Value = Me.DtCompanyDetailsBindingSource1
        ReportDataSource3.Name = "dsInvoice_dtInvoiceCurrency"
        ReportDataSource3.Value = Me.DtInvoiceCurrencyBindingSource
        ReportDataSource4.Name = "dsInvoice_dtcredits"
        ReportDataSource4.Value = Me.DtcreditsBindingSource
        ReportDataSource5.Name = "dsInvoiceDetail_dtCurRate"
        ReportDataSource5.Value = Me.DtCurRateBindingSource1
        ReportDataSource6.Name = "dsTaxes"
        ReportDataSource6.Value = Me.DtTaxes1BindingSource1
        ReportDataSource7.Name = "dsContainers"
        ReportDataSource7.Value = Me.DtContainersBindingSource
        ReportDataSource8.Name = "dsFreight_dtCurrency"
        ReportDataSource8.Value = Me.DtCurrencyBindingSource
        ReportDataSource9.Name = "dsFreight_dtPackageItems"
        ReportDataSource9.Value = Me.dsFreightBindingSource
        ReportDataSource10.Name = "dtUser"
        ReportDataSource10.Value = Me.DtUserBindingSource1
        ReportDataSource11.Name = "dsLevies"
        ReportDataSource11.Value = Me.DtLeviesBindingSource1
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
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptEstimateCurrencyDravaVik.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(824, 482)
        Me.ReportViewer1.TabIndex = 1
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'DtInvoiceDetailsBindingSource
        '
        Me.DtInvoiceDetailsBindingSource.DataMember = "dtInvoiceDetails"
        Me.DtInvoiceDetailsBindingSource.DataSource = Me.DsInvoiceDetail
        '
        'DtCurrencyInvoiceDetailBindingSource
        '
        Me.DtCurrencyInvoiceDetailBindingSource.DataMember = "dtCurrencyInvoiceDetail"
        Me.DtCurrencyInvoiceDetailBindingSource.DataSource = Me.DsInvoiceDetail
        '
        'KryptonNavigator1
        '
        Me.KryptonNavigator1.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.KryptonNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage2, Me.KryptonPage1})
        Me.KryptonNavigator1.SelectedIndex = 0
        Me.KryptonNavigator1.Size = New System.Drawing.Size(826, 509)
        Me.KryptonNavigator1.TabIndex = 2
        Me.KryptonNavigator1.Text = "KryptonNavigator1"
        '
        'KryptonPage2
        '
        Me.KryptonPage2.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage2.Controls.Add(Me.ReportViewer2)
        Me.KryptonPage2.Flags = 65534
        Me.KryptonPage2.LastVisibleSet = True
        Me.KryptonPage2.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage2.Name = "KryptonPage2"
        Me.KryptonPage2.Size = New System.Drawing.Size(824, 482)
        Me.KryptonPage2.Text = "Quotation"
        Me.KryptonPage2.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage2.UniqueName = "87DE587A20D6405959A964C7F15E184D"
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource12.Name = "dsInvoiceDetail_dtInvoiceDetailsCurrency"
        ReportDataSource12.Value = Me.DtInvoiceDetailsCurrencyBindingSource2
        ReportDataSource13.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource13.Value = Me.DtCompanyDetailsBindingSource2
        ReportDataSource14.Name = "dsInvoice_dtInvoiceCurrency"
        ReportDataSource14.Value = Me.DtInvoiceCurrencyBindingSource1
        ReportDataSource15.Name = "dsInvoice_dtcredits"
        ReportDataSource15.Value = Me.DtcreditsBindingSource
        ReportDataSource16.Name = "dsInvoiceDetail_dtCurRate"
        ReportDataSource16.Value = Me.DtCurRateBindingSource
        ReportDataSource17.Name = "dsTaxes"
        ReportDataSource17.Value = Me.DtTaxes1BindingSource
        ReportDataSource18.Name = "dsContainers"
        ReportDataSource18.Value = Me.DtContainersBindingSource
        ReportDataSource19.Name = "dsFreight_dtCurrency"
        ReportDataSource19.Value = Me.DtCurrencyBindingSource
        ReportDataSource20.Name = "dsFreight_dtPackageItems"
        ReportDataSource20.Value = Me.dsFreightBindingSource
        ReportDataSource21.Name = "dtUser"
        ReportDataSource21.Value = Me.dtUserBindingSource
        ReportDataSource22.Name = "dtCurrency"
        ReportDataSource22.Value = Me.DtCurrencyBindingSource2
        ReportDataSource23.Name = "dsLevies"
        ReportDataSource23.Value = Me.DtLeviesBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource12)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource13)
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
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "FreightUI.rptEstimateQuotation.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(824, 482)
        Me.ReportViewer2.TabIndex = 0
        '
        'KryptonPage1
        '
        Me.KryptonPage1.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage1.Controls.Add(Me.ReportViewer1)
        Me.KryptonPage1.Flags = 65534
        Me.KryptonPage1.LastVisibleSet = True
        Me.KryptonPage1.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage1.Name = "KryptonPage1"
        Me.KryptonPage1.Size = New System.Drawing.Size(824, 482)
        Me.KryptonPage1.Text = "Estimate"
        Me.KryptonPage1.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage1.UniqueName = "73330EBE2C2D4795F68D120413FB1B18"
        '
        'DtCurrencyBindingSource1
        '
        Me.DtCurrencyBindingSource1.DataMember = "dtCurrency"
        Me.DtCurrencyBindingSource1.DataSource = Me.DsInvoice
        '
        'DtLeviesBindingSource
        '
        Me.DtLeviesBindingSource.DataMember = "dtLevies"
        Me.DtLeviesBindingSource.DataSource = Me.DsInvoice
        '
        'DtLeviesBindingSource1
        '
        Me.DtLeviesBindingSource1.DataMember = "dtLevies"
        Me.DtLeviesBindingSource1.DataSource = Me.DsInvoice
        '
        'UIEstimateCurrencyDravaVik
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(826, 509)
        Me.Controls.Add(Me.KryptonNavigator1)
        Me.Name = "UIEstimateCurrencyDravaVik"
        Me.Text = "Estimate: Quantity, Rate and Currency"
        CType(Me.DtInvoiceDetailsCurrencyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsInvoiceDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtInvoiceCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCurRateBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtTaxes1BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtUserBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsPettyCash, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtInvoiceDetailsCurrencyBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCompanyDetailsBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtInvoiceCurrencyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoiceDetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtTaxes1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtUserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCurrencyBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtInvoiceDetailsCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtcreditsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCurRateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtContainersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtPackageItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtInvoiceDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCurrencyInvoiceDetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage2.ResumeLayout(False)
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        CType(Me.DtCurrencyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtLeviesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtLeviesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dsInvoiceDetailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreightBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsInvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsReportsBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents DtInvoiceDetailsCurrencyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsInvoiceDetail As FreightUI.dsInvoiceDetail
    Friend WithEvents DtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsFreight As FreightUI.dsFreight
    Friend WithEvents DtInvoiceCurrencyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsInvoice As FreightUI.dsInvoice
    Friend WithEvents DtcreditsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtCurRateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtTaxes1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtContainersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsReports As FreightUI.dsReports
    Friend WithEvents DtCurrencyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtPackageItemsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtUserBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsPettyCash As FreightUI.dsPettyCash
    Friend WithEvents DtUserBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtInvoiceDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtCompanyDetailsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtCurRateBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtTaxes1BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtCurrencyInvoiceDetailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtInvoiceDetailsCurrencyBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents KryptonNavigator1 As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents KryptonPage2 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents KryptonPage1 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents DtCurrencyBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtInvoiceDetailsCurrencyBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents DtCompanyDetailsBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents DtInvoiceCurrencyBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtCurrencyBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents DtLeviesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtLeviesBindingSource1 As System.Windows.Forms.BindingSource
End Class
