<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UICashFlowStatement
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
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource8 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource9 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource10 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource11 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource12 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource13 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource14 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource15 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.DtCompanyDetailsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReports = New FreightUI.dsReports()
        Me.DtAccountingPeriodBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBalanceSheetAssetsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBalanceSheetLiabilityBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBalanceSheetProfitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCashFlowReceivablesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCashFlowPayablesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCashFlowInventoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCashFlowNonCashBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.btnReport = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpto = New System.Windows.Forms.DateTimePicker()
        Me.dtpfrom = New System.Windows.Forms.DateTimePicker()
        Me.DtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtAccountingPeriodBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBalanceSheetAssetsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBalanceSheetLiabilityBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsReportsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KryptonDockableNavigator1 = New ComponentFactory.Krypton.Docking.KryptonDockableNavigator()
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dtBankTransactionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.dtDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtDatesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtAccountingPeriodBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBalanceSheetAssetsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBalanceSheetLiabilityBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBalanceSheetProfitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCashFlowReceivablesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCashFlowPayablesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCashFlowInventoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCashFlowNonCashBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.DtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtAccountingPeriodBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBalanceSheetAssetsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBalanceSheetLiabilityBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonDockableNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonDockableNavigator1.SuspendLayout()
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage1.SuspendLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage2.SuspendLayout()
        CType(Me.dtBankTransactionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtDatesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DtCompanyDetailsBindingSource1
        '
        Me.DtCompanyDetailsBindingSource1.DataMember = "dtCompanyDetails"
        Me.DtCompanyDetailsBindingSource1.DataSource = Me.DsReports
        '
        'DsReports
        '
        Me.DsReports.DataSetName = "dsReports"
        Me.DsReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtAccountingPeriodBindingSource1
        '
        Me.DtAccountingPeriodBindingSource1.DataMember = "dtAccountingPeriod"
        Me.DtAccountingPeriodBindingSource1.DataSource = Me.DsReports
        '
        'DtBalanceSheetAssetsBindingSource1
        '
        Me.DtBalanceSheetAssetsBindingSource1.DataMember = "dtBalanceSheetAssets"
        Me.DtBalanceSheetAssetsBindingSource1.DataSource = Me.DsReports
        '
        'DtBalanceSheetLiabilityBindingSource1
        '
        Me.DtBalanceSheetLiabilityBindingSource1.DataMember = "dtBalanceSheetLiability"
        Me.DtBalanceSheetLiabilityBindingSource1.DataSource = Me.DsReports
        '
        'DtBalanceSheetProfitBindingSource
        '
        Me.DtBalanceSheetProfitBindingSource.DataMember = "dtBalanceSheetProfit"
        Me.DtBalanceSheetProfitBindingSource.DataSource = Me.DsReports
        '
        'DtCashFlowReceivablesBindingSource
        '
        Me.DtCashFlowReceivablesBindingSource.DataMember = "dtCashFlowReceivables"
        Me.DtCashFlowReceivablesBindingSource.DataSource = Me.DsReports
        '
        'DtCashFlowPayablesBindingSource
        '
        Me.DtCashFlowPayablesBindingSource.DataMember = "dtCashFlowPayables"
        Me.DtCashFlowPayablesBindingSource.DataSource = Me.DsReports
        '
        'DtCashFlowInventoryBindingSource
        '
        Me.DtCashFlowInventoryBindingSource.DataMember = "dtCashFlowInventory"
        Me.DtCashFlowInventoryBindingSource.DataSource = Me.DsReports
        '
        'DtCashFlowNonCashBindingSource
        '
        Me.DtCashFlowNonCashBindingSource.DataMember = "dtCashFlowNonCash"
        Me.DtCashFlowNonCashBindingSource.DataSource = Me.DsReports
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsReports_dtCompanyDetails"
        ReportDataSource1.Value = Me.DtCompanyDetailsBindingSource1
        ReportDataSource2.Name = "dsReports_dtAccountingPeriod"
        ReportDataSource2.Value = Me.DtAccountingPeriodBindingSource1
        ReportDataSource3.Name = "dsReports_dtBalanceSheetAssets"
        ReportDataSource3.Value = Me.DtBalanceSheetAssetsBindingSource1
        ReportDataSource4.Name = "dsReports_dtBalanceSheetLiability"
        ReportDataSource4.Value = Me.DtBalanceSheetLiabilityBindingSource1
        ReportDataSource5.Name = "dsReports_dtBalanceSheetProfit"
        ReportDataSource5.Value = Me.DtBalanceSheetProfitBindingSource
        ReportDataSource6.Name = "dtCashFlowReceivables"
        ReportDataSource6.Value = Me.DtCashFlowReceivablesBindingSource
        ReportDataSource7.Name = "dtCashFlowPayables"
        ReportDataSource7.Value = Me.DtCashFlowPayablesBindingSource
        ReportDataSource8.Name = "dtCashFlowInventory"
        ReportDataSource8.Value = Me.DtCashFlowInventoryBindingSource
        ReportDataSource9.Name = "dtCashFlowNonCash"
        ReportDataSource9.Value = Me.DtCashFlowNonCashBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptCashFlowStatement.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(801, 351)
        Me.ReportViewer1.TabIndex = 0
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.Label6)
        Me.KryptonPanel1.Controls.Add(Me.cboDate)
        Me.KryptonPanel1.Controls.Add(Me.btnReport)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel1.Controls.Add(Me.dtpto)
        Me.KryptonPanel1.Controls.Add(Me.dtpfrom)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.KryptonPanel1.Size = New System.Drawing.Size(806, 59)
        Me.KryptonPanel1.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 15)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Dates:"
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(55, 25)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(173, 21)
        Me.cboDate.TabIndex = 8
        '
        'btnReport
        '
        Me.btnReport.Location = New System.Drawing.Point(611, 19)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(162, 27)
        Me.btnReport.TabIndex = 4
        Me.btnReport.Values.Text = "&Refresh"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(422, 1)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel3.TabIndex = 3
        Me.KryptonLabel3.Values.Text = "End Date"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(233, 1)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel2.TabIndex = 3
        Me.KryptonLabel2.Values.Text = "Start Date"
        '
        'dtpto
        '
        Me.dtpto.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpto.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpto.Location = New System.Drawing.Point(422, 25)
        Me.dtpto.Name = "dtpto"
        Me.dtpto.Size = New System.Drawing.Size(147, 20)
        Me.dtpto.TabIndex = 2
        '
        'dtpfrom
        '
        Me.dtpfrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpfrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpfrom.Location = New System.Drawing.Point(234, 26)
        Me.dtpfrom.Name = "dtpfrom"
        Me.dtpfrom.Size = New System.Drawing.Size(147, 20)
        Me.dtpfrom.TabIndex = 2
        '
        'DtCompanyDetailsBindingSource
        '
        Me.DtCompanyDetailsBindingSource.DataMember = "dtCompanyDetails"
        Me.DtCompanyDetailsBindingSource.DataSource = Me.DsReports
        '
        'DtAccountingPeriodBindingSource
        '
        Me.DtAccountingPeriodBindingSource.DataMember = "dtAccountingPeriod"
        Me.DtAccountingPeriodBindingSource.DataSource = Me.DsReports
        '
        'DtBalanceSheetAssetsBindingSource
        '
        Me.DtBalanceSheetAssetsBindingSource.DataMember = "dtBalanceSheetAssets"
        Me.DtBalanceSheetAssetsBindingSource.DataSource = Me.DsReports
        '
        'DtBalanceSheetLiabilityBindingSource
        '
        Me.DtBalanceSheetLiabilityBindingSource.DataMember = "dtBalanceSheetLiability"
        Me.DtBalanceSheetLiabilityBindingSource.DataSource = Me.DsReports
        '
        'dsReportsBindingSource
        '
        Me.dsReportsBindingSource.DataMember = "dtCompanyDetails"
        Me.dsReportsBindingSource.DataSource = GetType(FreightUI.dsReports)
        '
        'KryptonDockableNavigator1
        '
        Me.KryptonDockableNavigator1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonDockableNavigator1.Location = New System.Drawing.Point(3, 65)
        Me.KryptonDockableNavigator1.Name = "KryptonDockableNavigator1"
        Me.KryptonDockableNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage1, Me.KryptonPage2})
        Me.KryptonDockableNavigator1.SelectedIndex = 0
        Me.KryptonDockableNavigator1.Size = New System.Drawing.Size(803, 378)
        Me.KryptonDockableNavigator1.TabIndex = 5
        Me.KryptonDockableNavigator1.Text = "KryptonDockableNavigator1"
        '
        'KryptonPage1
        '
        Me.KryptonPage1.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage1.Controls.Add(Me.ReportViewer1)
        Me.KryptonPage1.Flags = 65534
        Me.KryptonPage1.LastVisibleSet = True
        Me.KryptonPage1.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage1.Name = "KryptonPage1"
        Me.KryptonPage1.Size = New System.Drawing.Size(801, 351)
        Me.KryptonPage1.Text = "Cash Flow Statement"
        Me.KryptonPage1.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage1.UniqueName = "46E5B5BCBC6F4573E285F9ED3CCF81CB"
        '
        'KryptonPage2
        '
        Me.KryptonPage2.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage2.Controls.Add(Me.ReportViewer2)
        Me.KryptonPage2.Flags = 65534
        Me.KryptonPage2.LastVisibleSet = True
        Me.KryptonPage2.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage2.Name = "KryptonPage2"
        Me.KryptonPage2.Size = New System.Drawing.Size(801, 351)
        Me.KryptonPage2.Text = "Cash Only Transactions"
        Me.KryptonPage2.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage2.UniqueName = "FF2E96C529CB4F3E9D9BBB486CB9E010"
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource10.Name = "dsReports_dtBankTransactions"
        ReportDataSource10.Value = Me.dtBankTransactionsBindingSource
        ReportDataSource11.Name = "dsReports_dtCompanyDetails"
        ReportDataSource11.Value = Me.DtCompanyDetailsBindingSource
        ReportDataSource12.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource12.Value = Me.DtCompanyDetailsBindingSource
        ReportDataSource13.Name = "dsInvoice_dtDates"
        ReportDataSource13.Value = Me.DtDatesBindingSource1
        ReportDataSource14.Name = "dsReport_dtAccountBF"
        ReportDataSource14.Value = Me.dsReportsBindingSource
        ReportDataSource15.Name = "dsReports_dtTitle"
        ReportDataSource15.Value = Me.dsReportsBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource11)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource12)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource13)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource14)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource15)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "FreightUI.rptCashFlowTransactionsPeriod.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(801, 351)
        Me.ReportViewer2.TabIndex = 1
        '
        'dtBankTransactionsBindingSource
        '
        Me.dtBankTransactionsBindingSource.DataMember = "dtBankTransactions"
        Me.dtBankTransactionsBindingSource.DataSource = Me.DsReports
        '
        'dsFreight
        '
        Me.dsFreight.DataSetName = "dsFreight"
        Me.dsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dsInvoice
        '
        Me.dsInvoice.DataSetName = "dsInvoice"
        Me.dsInvoice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtDatesBindingSource
        '
        Me.dtDatesBindingSource.DataMember = "dtDates"
        Me.dtDatesBindingSource.DataSource = Me.dsInvoice
        '
        'DtDatesBindingSource1
        '
        Me.DtDatesBindingSource1.DataMember = "dtDates"
        Me.DtDatesBindingSource1.DataSource = Me.dsInvoice
        '
        'UICashFlowStatement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(806, 455)
        Me.Controls.Add(Me.KryptonDockableNavigator1)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Name = "UICashFlowStatement"
        Me.Text = "Cash flow Statement"
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtAccountingPeriodBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBalanceSheetAssetsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBalanceSheetLiabilityBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBalanceSheetProfitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCashFlowReceivablesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCashFlowPayablesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCashFlowInventoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCashFlowNonCashBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.DtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtAccountingPeriodBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBalanceSheetAssetsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBalanceSheetLiabilityBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonDockableNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonDockableNavigator1.ResumeLayout(False)
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage2.ResumeLayout(False)
        CType(Me.dtBankTransactionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtDatesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents Label6 As Label
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnReport As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpto As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpfrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents dsReportsBindingSource As BindingSource
    Friend WithEvents DtCompanyDetailsBindingSource As BindingSource
    Friend WithEvents DtAccountingPeriodBindingSource As BindingSource
    Friend WithEvents DsReports As FreightUI.dsReports
    Friend WithEvents DtBalanceSheetAssetsBindingSource As BindingSource
    Friend WithEvents DtBalanceSheetLiabilityBindingSource As BindingSource
    Friend WithEvents DtCompanyDetailsBindingSource1 As BindingSource
    Friend WithEvents DtBalanceSheetAssetsBindingSource1 As BindingSource
    Friend WithEvents DtBalanceSheetLiabilityBindingSource1 As BindingSource
    Friend WithEvents DtAccountingPeriodBindingSource1 As BindingSource
    Friend WithEvents DtBalanceSheetProfitBindingSource As BindingSource
    Friend WithEvents DtCashFlowReceivablesBindingSource As BindingSource
    Friend WithEvents DtCashFlowPayablesBindingSource As BindingSource
    Friend WithEvents DtCashFlowInventoryBindingSource As BindingSource
    Friend WithEvents DtCashFlowNonCashBindingSource As BindingSource
    Friend WithEvents KryptonDockableNavigator1 As ComponentFactory.Krypton.Docking.KryptonDockableNavigator
    Friend WithEvents KryptonPage1 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonPage2 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtBankTransactionsBindingSource As BindingSource
    Friend WithEvents dtDatesBindingSource As BindingSource
    Friend WithEvents dsInvoice As FreightUI.dsInvoice
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents DtDatesBindingSource1 As BindingSource
End Class
