<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIYearlyCustomerTurnover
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIYearlyCustomerTurnover))
        Me.DtCompanyDetailsBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFreight = New FreightUI.dsFreight()
        Me.DtYearlyTurnoverBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReports = New FreightUI.dsReports()
        Me.DtAccountingPeriodBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCompanyDetailsBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCustomerTurnoverBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtAccountingPeriodBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCompanyDetailsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtVendorTurnoverBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreightBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtIssuesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.dtVendorTurnoverBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.btnReport = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpto = New System.Windows.Forms.DateTimePicker()
        Me.dtpfrom = New System.Windows.Forms.DateTimePicker()
        Me.KryptonDockableNavigator1 = New ComponentFactory.Krypton.Docking.KryptonDockableNavigator()
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboDateTurnover = New Stimulsoft.Controls.StiComboBox()
        Me.btnRefreshTurnover = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpDateToTurnover = New System.Windows.Forms.DateTimePicker()
        Me.dtpDateFromTurnover = New System.Windows.Forms.DateTimePicker()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.dtCustomerTurnoverBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtClientTurnoverBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSolutionReport = New FreightUI.dsSolutionReport()
        Me.DtClientYearlyTurnoverBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DtCompanyDetailsBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtYearlyTurnoverBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtAccountingPeriodBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCompanyDetailsBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCustomerTurnoverBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtAccountingPeriodBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtVendorTurnoverBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtIssuesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtVendorTurnoverBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.KryptonDockableNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonDockableNavigator1.SuspendLayout()
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage1.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage2.SuspendLayout()
        CType(Me.dtCustomerTurnoverBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtClientTurnoverBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSolutionReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtClientYearlyTurnoverBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DtCompanyDetailsBindingSource2
        '
        Me.DtCompanyDetailsBindingSource2.DataMember = "dtCompanyDetails"
        Me.DtCompanyDetailsBindingSource2.DataSource = Me.DsFreight
        '
        'DsFreight
        '
        Me.DsFreight.DataSetName = "dsFreight"
        Me.DsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtYearlyTurnoverBindingSource
        '
        Me.DtYearlyTurnoverBindingSource.DataMember = "dtYearlyTurnover"
        Me.DtYearlyTurnoverBindingSource.DataSource = Me.DsReports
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
        'DtCompanyDetailsBindingSource3
        '
        Me.DtCompanyDetailsBindingSource3.DataMember = "dtCompanyDetails"
        Me.DtCompanyDetailsBindingSource3.DataSource = Me.DsFreight
        '
        'DtCustomerTurnoverBindingSource1
        '
        Me.DtCustomerTurnoverBindingSource1.DataMember = "dtCustomerTurnover"
        Me.DtCustomerTurnoverBindingSource1.DataSource = Me.DsReports
        '
        'DtAccountingPeriodBindingSource
        '
        Me.DtAccountingPeriodBindingSource.DataMember = "dtAccountingPeriod"
        Me.DtAccountingPeriodBindingSource.DataSource = Me.DsReports
        '
        'DtCompanyDetailsBindingSource1
        '
        Me.DtCompanyDetailsBindingSource1.DataMember = "dtCompanyDetails"
        Me.DtCompanyDetailsBindingSource1.DataSource = Me.DsFreight
        '
        'DtVendorTurnoverBindingSource1
        '
        Me.DtVendorTurnoverBindingSource1.DataMember = "dtVendorTurnover"
        Me.DtVendorTurnoverBindingSource1.DataSource = Me.DsReports
        '
        'dsFreightBindingSource
        '
        Me.dsFreightBindingSource.DataMember = "dsFreight"
        '
        'DtCompanyDetailsBindingSource
        '
        Me.DtCompanyDetailsBindingSource.DataMember = "dtCompanyDetails"
        Me.DtCompanyDetailsBindingSource.DataSource = Me.DsFreight
        '
        'DtIssuesBindingSource
        '
        Me.DtIssuesBindingSource.DataMember = "dtIssues"
        Me.DtIssuesBindingSource.DataSource = Me.DsReports
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dtCompany"
        ReportDataSource1.Value = Me.DtCompanyDetailsBindingSource2
        ReportDataSource2.Name = "dtVendorTurnover"
        ReportDataSource2.Value = Me.DtClientYearlyTurnoverBindingSource
        ReportDataSource3.Name = "dsReports_dtAccountingPeriod"
        ReportDataSource3.Value = Me.DtAccountingPeriodBindingSource1
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptYearlyCustomerTurnover.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 48)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(923, 427)
        Me.ReportViewer1.TabIndex = 3
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'dtVendorTurnoverBindingSource
        '
        Me.dtVendorTurnoverBindingSource.DataMember = "dtVendorTurnover"
        Me.dtVendorTurnoverBindingSource.DataSource = Me.DsReports
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.Label6)
        Me.KryptonPanel2.Controls.Add(Me.cboDate)
        Me.KryptonPanel2.Controls.Add(Me.btnReport)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel2.Controls.Add(Me.dtpto)
        Me.KryptonPanel2.Controls.Add(Me.dtpfrom)
        Me.KryptonPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel2.Size = New System.Drawing.Size(928, 47)
        Me.KryptonPanel2.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(61, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 15)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Dates:"
        Me.Label6.Visible = False
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(110, 8)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(173, 21)
        Me.cboDate.TabIndex = 8
        Me.cboDate.Visible = False
        '
        'btnReport
        '
        Me.btnReport.Location = New System.Drawing.Point(758, 8)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(162, 27)
        Me.btnReport.TabIndex = 4
        Me.btnReport.Values.Text = "&Refresh"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(527, 8)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel3.TabIndex = 3
        Me.KryptonLabel3.Values.Text = "End Date"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(303, 8)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel2.TabIndex = 3
        Me.KryptonLabel2.Values.Text = "Start Date"
        '
        'dtpto
        '
        Me.dtpto.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpto.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpto.Location = New System.Drawing.Point(593, 8)
        Me.dtpto.Name = "dtpto"
        Me.dtpto.Size = New System.Drawing.Size(147, 20)
        Me.dtpto.TabIndex = 2
        '
        'dtpfrom
        '
        Me.dtpfrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpfrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpfrom.Location = New System.Drawing.Point(374, 8)
        Me.dtpfrom.Name = "dtpfrom"
        Me.dtpfrom.Size = New System.Drawing.Size(147, 20)
        Me.dtpfrom.TabIndex = 2
        '
        'KryptonDockableNavigator1
        '
        Me.KryptonDockableNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonDockableNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonDockableNavigator1.Name = "KryptonDockableNavigator1"
        Me.KryptonDockableNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage1, Me.KryptonPage2})
        Me.KryptonDockableNavigator1.SelectedIndex = 0
        Me.KryptonDockableNavigator1.Size = New System.Drawing.Size(930, 505)
        Me.KryptonDockableNavigator1.TabIndex = 6
        Me.KryptonDockableNavigator1.Text = "KryptonDockableNavigator1"
        '
        'KryptonPage1
        '
        Me.KryptonPage1.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage1.Controls.Add(Me.KryptonPanel1)
        Me.KryptonPage1.Controls.Add(Me.ReportViewer2)
        Me.KryptonPage1.Flags = 65534
        Me.KryptonPage1.LastVisibleSet = True
        Me.KryptonPage1.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage1.Name = "KryptonPage1"
        Me.KryptonPage1.Size = New System.Drawing.Size(928, 478)
        Me.KryptonPage1.Text = "Turnover"
        Me.KryptonPage1.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage1.UniqueName = "639990A8237F4E17ADB49541A7E195EB"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.Label1)
        Me.KryptonPanel1.Controls.Add(Me.cboDateTurnover)
        Me.KryptonPanel1.Controls.Add(Me.btnRefreshTurnover)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel4)
        Me.KryptonPanel1.Controls.Add(Me.dtpDateToTurnover)
        Me.KryptonPanel1.Controls.Add(Me.dtpDateFromTurnover)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(928, 37)
        Me.KryptonPanel1.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(88, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 15)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Dates:"
        '
        'cboDateTurnover
        '
        Me.cboDateTurnover.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDateTurnover.FormattingEnabled = True
        Me.cboDateTurnover.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDateTurnover.Location = New System.Drawing.Point(137, 7)
        Me.cboDateTurnover.Name = "cboDateTurnover"
        Me.cboDateTurnover.Size = New System.Drawing.Size(173, 21)
        Me.cboDateTurnover.TabIndex = 8
        '
        'btnRefreshTurnover
        '
        Me.btnRefreshTurnover.Location = New System.Drawing.Point(758, 4)
        Me.btnRefreshTurnover.Name = "btnRefreshTurnover"
        Me.btnRefreshTurnover.Size = New System.Drawing.Size(162, 27)
        Me.btnRefreshTurnover.TabIndex = 4
        Me.btnRefreshTurnover.Values.Text = "&Refresh"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(539, 4)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel1.TabIndex = 3
        Me.KryptonLabel1.Values.Text = "End Date"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(316, 4)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel4.TabIndex = 3
        Me.KryptonLabel4.Values.Text = "Start Date"
        '
        'dtpDateToTurnover
        '
        Me.dtpDateToTurnover.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateToTurnover.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateToTurnover.Location = New System.Drawing.Point(605, 4)
        Me.dtpDateToTurnover.Name = "dtpDateToTurnover"
        Me.dtpDateToTurnover.Size = New System.Drawing.Size(147, 20)
        Me.dtpDateToTurnover.TabIndex = 2
        '
        'dtpDateFromTurnover
        '
        Me.dtpDateFromTurnover.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateFromTurnover.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateFromTurnover.Location = New System.Drawing.Point(387, 4)
        Me.dtpDateFromTurnover.Name = "dtpDateFromTurnover"
        Me.dtpDateFromTurnover.Size = New System.Drawing.Size(147, 20)
        Me.dtpDateFromTurnover.TabIndex = 2
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource4.Name = "dtCompany"
        ReportDataSource4.Value = Me.DtCompanyDetailsBindingSource3
        ReportDataSource5.Name = "dtCustomerTurnover"
        ReportDataSource5.Value = Me.DtClientTurnoverBindingSource
        ReportDataSource6.Name = "dsReports_dtAccountingPeriod"
        ReportDataSource6.Value = Me.DtAccountingPeriodBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "FreightUI.rptCustomerTurnover.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(0, 38)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.ServerReport.BearerToken = Nothing
        Me.ReportViewer2.Size = New System.Drawing.Size(925, 438)
        Me.ReportViewer2.TabIndex = 4
        '
        'KryptonPage2
        '
        Me.KryptonPage2.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage2.Controls.Add(Me.ReportViewer1)
        Me.KryptonPage2.Controls.Add(Me.KryptonPanel2)
        Me.KryptonPage2.Flags = 65534
        Me.KryptonPage2.LastVisibleSet = True
        Me.KryptonPage2.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage2.Name = "KryptonPage2"
        Me.KryptonPage2.Size = New System.Drawing.Size(928, 478)
        Me.KryptonPage2.Text = "Yearly Customer Turnover"
        Me.KryptonPage2.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage2.UniqueName = "038C338CF55648836080EC40ABBAFF55"
        '
        'dtCustomerTurnoverBindingSource
        '
        Me.dtCustomerTurnoverBindingSource.DataMember = "dtCustomerTurnover"
        Me.dtCustomerTurnoverBindingSource.DataSource = Me.DsReports
        '
        'DtClientTurnoverBindingSource
        '
        Me.DtClientTurnoverBindingSource.DataMember = "dtClientTurnover"
        Me.DtClientTurnoverBindingSource.DataSource = Me.DsSolutionReport
        '
        'DsSolutionReport
        '
        Me.DsSolutionReport.DataSetName = "dsSolutionReport"
        Me.DsSolutionReport.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtClientYearlyTurnoverBindingSource
        '
        Me.DtClientYearlyTurnoverBindingSource.DataMember = "dtClientYearlyTurnover"
        Me.DtClientYearlyTurnoverBindingSource.DataSource = Me.DsSolutionReport
        '
        'UIYearlyCustomerTurnover
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(930, 505)
        Me.Controls.Add(Me.KryptonDockableNavigator1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "UIYearlyCustomerTurnover"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Customer Turnover"
        CType(Me.DtCompanyDetailsBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtYearlyTurnoverBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtAccountingPeriodBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCompanyDetailsBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCustomerTurnoverBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtAccountingPeriodBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtVendorTurnoverBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtIssuesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtVendorTurnoverBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.KryptonPanel2.PerformLayout()
        CType(Me.KryptonDockableNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonDockableNavigator1.ResumeLayout(False)
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage2.ResumeLayout(False)
        CType(Me.dtCustomerTurnoverBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtClientTurnoverBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSolutionReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtClientYearlyTurnoverBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents DtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsFreight As FreightUI.dsFreight
    Friend WithEvents DtIssuesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsReports As FreightUI.dsReports
    Friend WithEvents dsFreightBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtVendorTurnoverBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtVendorTurnoverBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents Label6 As Label
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnReport As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpto As DateTimePicker
    Friend WithEvents dtpfrom As DateTimePicker
    Friend WithEvents DtCompanyDetailsBindingSource1 As BindingSource
    Friend WithEvents DtAccountingPeriodBindingSource As BindingSource
    Friend WithEvents DtCompanyDetailsBindingSource2 As BindingSource
    Friend WithEvents DtYearlyTurnoverBindingSource As BindingSource
    Friend WithEvents DtAccountingPeriodBindingSource1 As BindingSource
    Friend WithEvents KryptonDockableNavigator1 As ComponentFactory.Krypton.Docking.KryptonDockableNavigator
    Friend WithEvents KryptonPage1 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents KryptonPage2 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents dtCustomerTurnoverBindingSource As BindingSource
    Friend WithEvents DtCompanyDetailsBindingSource3 As BindingSource
    Friend WithEvents DtCustomerTurnoverBindingSource1 As BindingSource
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents cboDateTurnover As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnRefreshTurnover As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpDateToTurnover As DateTimePicker
    Friend WithEvents dtpDateFromTurnover As DateTimePicker
    Friend WithEvents DtClientTurnoverBindingSource As BindingSource
    Friend WithEvents DsSolutionReport As FreightUI.dsSolutionReport
    Friend WithEvents DtClientYearlyTurnoverBindingSource As BindingSource
End Class
