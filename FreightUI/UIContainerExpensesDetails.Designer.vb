<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIContainerExpensesDetails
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
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.DtContainerExpenseDetailsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.DtCurrencyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtMasterExpenseClientsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtContainerInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBankTransactionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReports = New FreightUI.dsReports()
        Me.DtCompanyDetailsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtManifestBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.cboCurrency = New Stimulsoft.Controls.StiComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnSelectBL = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtContainer = New System.Windows.Forms.TextBox()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dtContainerExpenseDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtMasterExpenseClientsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dtCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsReportsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreightBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtContainerExpenseDetailsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCurrencyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtMasterExpenseClientsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtContainerInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBankTransactionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtManifestBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.dtContainerExpenseDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtMasterExpenseClientsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage1.SuspendLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage2.SuspendLayout()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'DtContainerExpenseDetailsBindingSource1
        '
        Me.DtContainerExpenseDetailsBindingSource1.DataMember = "dtContainerExpenseDetails"
        Me.DtContainerExpenseDetailsBindingSource1.DataSource = Me.dsInvoice
        '
        'dsInvoice
        '
        Me.dsInvoice.DataSetName = "dsInvoice"
        Me.dsInvoice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtCurrencyBindingSource1
        '
        Me.DtCurrencyBindingSource1.DataMember = "dtCurrency"
        Me.DtCurrencyBindingSource1.DataSource = Me.dsFreight
        '
        'DtMasterExpenseClientsBindingSource1
        '
        Me.DtMasterExpenseClientsBindingSource1.DataMember = "dtMasterExpenseClients"
        Me.DtMasterExpenseClientsBindingSource1.DataSource = Me.dsInvoice
        '
        'DtContainerInvoiceBindingSource
        '
        Me.DtContainerInvoiceBindingSource.DataMember = "dtContainerInvoice"
        Me.DtContainerInvoiceBindingSource.DataSource = Me.dsInvoice
        '
        'DtBankTransactionsBindingSource
        '
        Me.DtBankTransactionsBindingSource.DataMember = "dtBankTransactions"
        Me.DtBankTransactionsBindingSource.DataSource = Me.DsReports
        '
        'DsReports
        '
        Me.DsReports.DataSetName = "dsReports"
        Me.DsReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtCompanyDetailsBindingSource1
        '
        Me.DtCompanyDetailsBindingSource1.DataMember = "dtCompanyDetails"
        Me.DtCompanyDetailsBindingSource1.DataSource = Me.dsFreight
        '
        'DtManifestBindingSource
        '
        Me.DtManifestBindingSource.DataMember = "dtManifest"
        Me.DtManifestBindingSource.DataSource = Me.dsFreight
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.cboCurrency)
        Me.KryptonPanel1.Controls.Add(Me.Label8)
        Me.KryptonPanel1.Controls.Add(Me.btnSelectBL)
        Me.KryptonPanel1.Controls.Add(Me.Label4)
        Me.KryptonPanel1.Controls.Add(Me.txtContainer)
        Me.KryptonPanel1.Controls.Add(Me.btnRefresh)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.KryptonPanel1.PanelBackStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(917, 59)
        Me.KryptonPanel1.TabIndex = 5
        '
        'cboCurrency
        '
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrency.ForeColor = System.Drawing.Color.Red
        Me.cboCurrency.FormattingEnabled = True
        Me.cboCurrency.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboCurrency.Location = New System.Drawing.Point(469, 19)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(82, 21)
        Me.cboCurrency.TabIndex = 142
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(396, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 15)
        Me.Label8.TabIndex = 143
        Me.Label8.Text = "Currency:"
        '
        'btnSelectBL
        '
        Me.btnSelectBL.Location = New System.Drawing.Point(798, 22)
        Me.btnSelectBL.Name = "btnSelectBL"
        Me.btnSelectBL.Size = New System.Drawing.Size(107, 27)
        Me.btnSelectBL.TabIndex = 97
        Me.btnSelectBL.Values.Text = "Select BL"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(148, 15)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "AWB / BL or Job Number:"
        '
        'txtContainer
        '
        Me.txtContainer.Location = New System.Drawing.Point(166, 24)
        Me.txtContainer.Name = "txtContainer"
        Me.txtContainer.Size = New System.Drawing.Size(212, 20)
        Me.txtContainer.TabIndex = 4
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(596, 19)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(162, 28)
        Me.btnRefresh.TabIndex = 3
        Me.btnRefresh.Text = "Report"
        Me.btnRefresh.UseVisualStyleBackColor = True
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
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource1.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource2.Name = "dsInvoice_dtContainerExpenseDetails"
        ReportDataSource2.Value = Me.DtContainerExpenseDetailsBindingSource1
        ReportDataSource3.Name = "dsFreight_dtCurrency"
        ReportDataSource3.Value = Me.DtCurrencyBindingSource1
        ReportDataSource4.Name = "dsInvoice_dtMasterExpenseClients"
        ReportDataSource4.Value = Me.DtMasterExpenseClientsBindingSource1
        ReportDataSource5.Name = "dsContainerInvoice"
        ReportDataSource5.Value = Me.DtContainerInvoiceBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptContainerExpensesDetails.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(4, 3)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(909, 452)
        Me.ReportViewer1.TabIndex = 6
        '
        'dtContainerExpenseDetailsBindingSource
        '
        Me.dtContainerExpenseDetailsBindingSource.DataMember = "dtContainerExpenseDetails"
        Me.dtContainerExpenseDetailsBindingSource.DataSource = Me.dsInvoice
        '
        'dtMasterExpenseClientsBindingSource
        '
        Me.dtMasterExpenseClientsBindingSource.DataMember = "dtMasterExpenseClients"
        Me.dtMasterExpenseClientsBindingSource.DataSource = Me.dsInvoice
        '
        'dsInvoiceBindingSource
        '
        Me.dsInvoiceBindingSource.DataMember = "dtContainerExpenseDetails"
        Me.dsInvoiceBindingSource.DataSource = GetType(FreightUI.dsInvoice)
        '
        'KryptonNavigator1
        '
        Me.KryptonNavigator1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonNavigator1.Location = New System.Drawing.Point(0, 65)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage1, Me.KryptonPage2})
        Me.KryptonNavigator1.SelectedIndex = 0
        Me.KryptonNavigator1.Size = New System.Drawing.Size(917, 485)
        Me.KryptonNavigator1.StateNormal.Tab.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonNavigator1.TabIndex = 7
        Me.KryptonNavigator1.Text = "KryptonNavigator1"
        '
        'KryptonPage1
        '
        Me.KryptonPage1.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage1.Controls.Add(Me.ReportViewer1)
        Me.KryptonPage1.Flags = 65534
        Me.KryptonPage1.LastVisibleSet = True
        Me.KryptonPage1.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage1.Name = "KryptonPage1"
        Me.KryptonPage1.Size = New System.Drawing.Size(915, 458)
        Me.KryptonPage1.Text = "Revenue and Expenses"
        Me.KryptonPage1.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage1.UniqueName = "AA8F2A2359734CBF1CB37D7CB916313D"
        '
        'KryptonPage2
        '
        Me.KryptonPage2.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage2.Controls.Add(Me.ReportViewer2)
        Me.KryptonPage2.Flags = 65534
        Me.KryptonPage2.LastVisibleSet = True
        Me.KryptonPage2.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage2.Name = "KryptonPage2"
        Me.KryptonPage2.Size = New System.Drawing.Size(915, 459)
        Me.KryptonPage2.Text = "All Financial Transactions"
        Me.KryptonPage2.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage2.UniqueName = "371F672E0B6042AC3BB97D8C2EB1F963"
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource6.Name = "dsReports_dtBankTransactions"
        ReportDataSource6.Value = Me.DtBankTransactionsBindingSource
        ReportDataSource7.Name = "dsReports_dtCompanyDetails"
        ReportDataSource7.Value = Me.DtCompanyDetailsBindingSource1
        ReportDataSource8.Name = "dsFreight_dtManifest"
        ReportDataSource8.Value = Me.DtManifestBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "FreightUI.rptAccountBLTransactions.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(4, 3)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.ServerReport.BearerToken = Nothing
        Me.ReportViewer2.Size = New System.Drawing.Size(908, 453)
        Me.ReportViewer2.TabIndex = 0
        '
        'dtCurrencyBindingSource
        '
        Me.dtCurrencyBindingSource.DataMember = "dtCurrency"
        Me.dtCurrencyBindingSource.DataSource = Me.dsFreight
        '
        'dsReportsBindingSource
        '
        Me.dsReportsBindingSource.DataMember = "dtBankTransactions"
        Me.dsReportsBindingSource.DataSource = GetType(FreightUI.dsReports)
        '
        'dsFreightBindingSource
        '
        Me.dsFreightBindingSource.DataMember = "dtManifest"
        Me.dsFreightBindingSource.DataSource = GetType(FreightUI.dsFreight)
        '
        'UIContainerExpensesDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(917, 562)
        Me.Controls.Add(Me.KryptonNavigator1)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Name = "UIContainerExpensesDetails"
        Me.Text = "BL/AWB Disbursement Details"
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtContainerExpenseDetailsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCurrencyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtMasterExpenseClientsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtContainerInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBankTransactionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtManifestBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.dtContainerExpenseDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtMasterExpenseClientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage2.ResumeLayout(False)
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtContainer As System.Windows.Forms.TextBox
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents dtContainerExpenseDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsInvoice As FreightUI.dsInvoice
    Friend WithEvents dtCurrencyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtMasterExpenseClientsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsInvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtContainerExpenseDetailsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtCurrencyBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtMasterExpenseClientsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtContainerInvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KryptonNavigator1 As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents KryptonPage1 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonPage2 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dsReportsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreightBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtManifestBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtBankTransactionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsReports As FreightUI.dsReports
    Friend WithEvents DtCompanyDetailsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents btnSelectBL As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents cboCurrency As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label8 As Label
End Class
