<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIAllAccountTransactions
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
        Me.DtDetailedTransactionsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsReports = New FreightUI.dsReports()
        Me.DtDatesBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCompanyDetailsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsReportsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBankTransactionsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtDatesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.DtAccountBFBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtTitleBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtBankTransactionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtTitleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtAccountBFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.btnReport = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpto = New System.Windows.Forms.DateTimePicker()
        Me.dtpfrom = New System.Windows.Forms.DateTimePicker()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboClient = New Stimulsoft.Controls.StiComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboClientAccount = New Stimulsoft.Controls.StiComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cboClientDate = New Stimulsoft.Controls.StiComboBox()
        Me.btnClientReport = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpClientto = New System.Windows.Forms.DateTimePicker()
        Me.dtpClientfrom = New System.Windows.Forms.DateTimePicker()
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtDetailedTransactionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DtDetailedTransactionsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtDatesBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBankTransactionsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtDatesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtAccountBFBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtTitleBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBankTransactionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtTitleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtAccountBFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage1.SuspendLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage2.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDetailedTransactionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DtDetailedTransactionsBindingSource1
        '
        Me.DtDetailedTransactionsBindingSource1.DataMember = "dtDetailedTransactions"
        Me.DtDetailedTransactionsBindingSource1.DataSource = Me.dsReports
        '
        'dsReports
        '
        Me.dsReports.DataSetName = "dsReports"
        Me.dsReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtDatesBindingSource2
        '
        Me.DtDatesBindingSource2.DataMember = "dtDates"
        Me.DtDatesBindingSource2.DataSource = Me.dsReports
        '
        'DtCompanyDetailsBindingSource1
        '
        Me.DtCompanyDetailsBindingSource1.DataMember = "dtCompanyDetails"
        Me.DtCompanyDetailsBindingSource1.DataSource = Me.dsReports
        '
        'dsReportsBindingSource
        '
        Me.dsReportsBindingSource.DataMember = "dsReports"
        '
        'DtBankTransactionsBindingSource1
        '
        Me.DtBankTransactionsBindingSource1.DataMember = "dtBankTransactions"
        Me.DtBankTransactionsBindingSource1.DataSource = Me.dsReports
        '
        'dtCompanyDetailsBindingSource
        '
        Me.dtCompanyDetailsBindingSource.DataMember = "dtCompanyDetails"
        Me.dtCompanyDetailsBindingSource.DataSource = Me.dsReports
        '
        'DtDatesBindingSource1
        '
        Me.DtDatesBindingSource1.DataMember = "dtDates"
        Me.DtDatesBindingSource1.DataSource = Me.dsInvoice
        '
        'dsInvoice
        '
        Me.dsInvoice.DataSetName = "dsInvoice"
        Me.dsInvoice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtAccountBFBindingSource1
        '
        Me.DtAccountBFBindingSource1.DataMember = "dtAccountBF"
        Me.DtAccountBFBindingSource1.DataSource = Me.dsReports
        '
        'DtTitleBindingSource1
        '
        Me.DtTitleBindingSource1.DataMember = "dtTitle"
        Me.DtTitleBindingSource1.DataSource = Me.dsReports
        '
        'dtBankTransactionsBindingSource
        '
        Me.dtBankTransactionsBindingSource.DataMember = "dtBankTransactions"
        Me.dtBankTransactionsBindingSource.DataSource = Me.dsReports
        '
        'dtDatesBindingSource
        '
        Me.dtDatesBindingSource.DataMember = "dtDates"
        Me.dtDatesBindingSource.DataSource = Me.dsReports
        '
        'DtTitleBindingSource
        '
        Me.DtTitleBindingSource.DataMember = "dtTitle"
        Me.DtTitleBindingSource.DataSource = Me.dsReports
        '
        'DtAccountBFBindingSource
        '
        Me.DtAccountBFBindingSource.DataMember = "dtAccountBF"
        Me.DtAccountBFBindingSource.DataSource = Me.dsReports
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
        Me.KryptonPanel1.Location = New System.Drawing.Point(3, 6)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelCustom1
        Me.KryptonPanel1.Size = New System.Drawing.Size(957, 39)
        Me.KryptonPanel1.TabIndex = 7
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 6)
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
        Me.cboDate.Location = New System.Drawing.Point(61, 6)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(289, 21)
        Me.cboDate.TabIndex = 8
        '
        'btnReport
        '
        Me.btnReport.Location = New System.Drawing.Point(872, 6)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(76, 27)
        Me.btnReport.TabIndex = 4
        Me.btnReport.Values.Text = "&Refresh"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(621, 6)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel3.TabIndex = 3
        Me.KryptonLabel3.Values.Text = "End Date"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(379, 6)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel2.TabIndex = 3
        Me.KryptonLabel2.Values.Text = "Start Date"
        '
        'dtpto
        '
        Me.dtpto.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpto.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpto.Location = New System.Drawing.Point(684, 8)
        Me.dtpto.Name = "dtpto"
        Me.dtpto.Size = New System.Drawing.Size(147, 20)
        Me.dtpto.TabIndex = 2
        '
        'dtpfrom
        '
        Me.dtpfrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpfrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpfrom.Location = New System.Drawing.Point(447, 7)
        Me.dtpfrom.Name = "dtpfrom"
        Me.dtpfrom.Size = New System.Drawing.Size(147, 20)
        Me.dtpfrom.TabIndex = 2
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dsReports_dtDetailedTransactions"
        ReportDataSource1.Value = Me.DtDetailedTransactionsBindingSource1
        ReportDataSource2.Name = "dsReports_dtDates"
        ReportDataSource2.Value = Me.DtDatesBindingSource2
        ReportDataSource3.Name = "dsReports_dtCompanyDetails"
        ReportDataSource3.Value = Me.DtCompanyDetailsBindingSource1
        ReportDataSource4.Name = "dsTitle"
        ReportDataSource4.Value = Me.dsReportsBindingSource
        ReportDataSource5.Name = "dtAccountsBF"
        ReportDataSource5.Value = Me.dsReportsBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptAllDetailAccountTransactions.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(2, 51)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(958, 358)
        Me.ReportViewer1.TabIndex = 8
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'KryptonNavigator1
        '
        Me.KryptonNavigator1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonNavigator1.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.KryptonNavigator1.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.KryptonNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage1, Me.KryptonPage2})
        Me.KryptonNavigator1.SelectedIndex = 0
        Me.KryptonNavigator1.Size = New System.Drawing.Size(965, 439)
        Me.KryptonNavigator1.TabIndex = 9
        Me.KryptonNavigator1.Text = "KryptonNavigator1"
        '
        'KryptonPage1
        '
        Me.KryptonPage1.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage1.Controls.Add(Me.ReportViewer1)
        Me.KryptonPage1.Controls.Add(Me.KryptonPanel1)
        Me.KryptonPage1.Flags = 65534
        Me.KryptonPage1.LastVisibleSet = True
        Me.KryptonPage1.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage1.Name = "KryptonPage1"
        Me.KryptonPage1.Size = New System.Drawing.Size(963, 412)
        Me.KryptonPage1.Text = "Margins Transactions"
        Me.KryptonPage1.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage1.UniqueName = "32B04727EBC94C2D9985773494A5263C"
        '
        'KryptonPage2
        '
        Me.KryptonPage2.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage2.Controls.Add(Me.ReportViewer2)
        Me.KryptonPage2.Controls.Add(Me.KryptonPanel2)
        Me.KryptonPage2.Flags = 65534
        Me.KryptonPage2.LastVisibleSet = True
        Me.KryptonPage2.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage2.Name = "KryptonPage2"
        Me.KryptonPage2.Size = New System.Drawing.Size(963, 412)
        Me.KryptonPage2.Text = "Transactions By Client"
        Me.KryptonPage2.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage2.UniqueName = "E852019EA0CB421AB6B98DFD8F78802D"
        Me.KryptonPage2.Visible = False
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource6.Name = "dsReports_dtBankTransactions"
        ReportDataSource6.Value = Me.DtBankTransactionsBindingSource1
        ReportDataSource7.Name = "dsReports_dtCompanyDetails"
        ReportDataSource7.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource8.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource8.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource9.Name = "dsInvoice_dtDates"
        ReportDataSource9.Value = Me.DtDatesBindingSource1
        ReportDataSource10.Name = "dsReport_dtAccountBF"
        ReportDataSource10.Value = Me.DtAccountBFBindingSource1
        ReportDataSource11.Name = "dsReports_dtTitle"
        ReportDataSource11.Value = Me.DtTitleBindingSource1
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource11)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "FreightUI.rptAccountTransactionsClient.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(0, 61)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(963, 351)
        Me.ReportViewer2.TabIndex = 12
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.Label4)
        Me.KryptonPanel2.Controls.Add(Me.cboClient)
        Me.KryptonPanel2.Controls.Add(Me.Label5)
        Me.KryptonPanel2.Controls.Add(Me.cboClientAccount)
        Me.KryptonPanel2.Controls.Add(Me.Label7)
        Me.KryptonPanel2.Controls.Add(Me.cboClientDate)
        Me.KryptonPanel2.Controls.Add(Me.btnClientReport)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLabel4)
        Me.KryptonPanel2.Controls.Add(Me.dtpClientto)
        Me.KryptonPanel2.Controls.Add(Me.dtpClientfrom)
        Me.KryptonPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelCustom1
        Me.KryptonPanel2.Size = New System.Drawing.Size(963, 61)
        Me.KryptonPanel2.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(526, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 15)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Client:"
        '
        'cboClient
        '
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(574, 29)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(287, 21)
        Me.cboClient.TabIndex = 14
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(511, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 15)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Account:"
        '
        'cboClientAccount
        '
        Me.cboClientAccount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClientAccount.FormattingEnabled = True
        Me.cboClientAccount.Location = New System.Drawing.Point(574, 5)
        Me.cboClientAccount.Name = "cboClientAccount"
        Me.cboClientAccount.Size = New System.Drawing.Size(287, 21)
        Me.cboClientAccount.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(4, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 15)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Dates:"
        '
        'cboClientDate
        '
        Me.cboClientDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClientDate.FormattingEnabled = True
        Me.cboClientDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboClientDate.Location = New System.Drawing.Point(7, 25)
        Me.cboClientDate.Name = "cboClientDate"
        Me.cboClientDate.Size = New System.Drawing.Size(213, 21)
        Me.cboClientDate.TabIndex = 8
        '
        'btnClientReport
        '
        Me.btnClientReport.Location = New System.Drawing.Point(867, 5)
        Me.btnClientReport.Name = "btnClientReport"
        Me.btnClientReport.Size = New System.Drawing.Size(85, 45)
        Me.btnClientReport.TabIndex = 4
        Me.btnClientReport.Values.Text = "&Refresh"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(359, 1)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel1.TabIndex = 3
        Me.KryptonLabel1.Values.Text = "End Date"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(225, 2)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel4.TabIndex = 3
        Me.KryptonLabel4.Values.Text = "Start Date"
        '
        'dtpClientto
        '
        Me.dtpClientto.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpClientto.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpClientto.Location = New System.Drawing.Point(364, 25)
        Me.dtpClientto.Name = "dtpClientto"
        Me.dtpClientto.Size = New System.Drawing.Size(132, 20)
        Me.dtpClientto.TabIndex = 2
        '
        'dtpClientfrom
        '
        Me.dtpClientfrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpClientfrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpClientfrom.Location = New System.Drawing.Point(226, 26)
        Me.dtpClientfrom.Name = "dtpClientfrom"
        Me.dtpClientfrom.Size = New System.Drawing.Size(132, 20)
        Me.dtpClientfrom.TabIndex = 2
        '
        'dsFreight
        '
        Me.dsFreight.DataSetName = "dsFreight"
        Me.dsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtDetailedTransactionsBindingSource
        '
        Me.dtDetailedTransactionsBindingSource.DataMember = "dtDetailedTransactions"
        Me.dtDetailedTransactionsBindingSource.DataSource = Me.dsReports
        '
        'UIAllAccountTransactions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(965, 451)
        Me.Controls.Add(Me.KryptonNavigator1)
        Me.Name = "UIAllAccountTransactions"
        Me.Text = "Account Transactions"
        CType(Me.DtDetailedTransactionsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtDatesBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBankTransactionsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtDatesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtAccountBFBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtTitleBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBankTransactionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtTitleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtAccountBFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage2.ResumeLayout(False)
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.KryptonPanel2.PerformLayout()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDetailedTransactionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnReport As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpto As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpfrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents dtBankTransactionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsReports As FreightUI.dsReports
    Friend WithEvents dtDatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtTitleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtAccountBFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KryptonNavigator1 As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents KryptonPage1 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonPage2 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboClient As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboClientAccount As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboClientDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnClientReport As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpClientto As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpClientfrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents dsReportsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents dsInvoice As FreightUI.dsInvoice
    Friend WithEvents DtBankTransactionsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtDatesBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtAccountBFBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtTitleBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents dtDetailedTransactionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtDetailedTransactionsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtDatesBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents DtCompanyDetailsBindingSource1 As System.Windows.Forms.BindingSource
End Class
