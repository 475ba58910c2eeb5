<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIConsolSummary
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
        Me.dtDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.DtTitleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReports = New FreightUI.dsReports()
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rbImport = New System.Windows.Forms.RadioButton()
        Me.rbDateReceived = New System.Windows.Forms.RadioButton()
        Me.rbDateCleared = New System.Windows.Forms.RadioButton()
        Me.btnReport = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboClientDate = New System.Windows.Forms.ComboBox()
        Me.dtpCToDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpCFromDate = New System.Windows.Forms.DateTimePicker()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsOtherExpenses = New FreightUI.dsOtherExpenses()
        Me.dtIDFsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProjectReport = New FreightUI.ProjectReport()
        Me.dtMemoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtMemoStaffRecipientsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtMemoDeptRecipientsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtClearedByClientTotalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsManagement = New FreightUI.dsManagement()
        Me.dtClearedByClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtClearedByMonthBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtClearedByQuarterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtClearedByClient5BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtClearedByClientTotal30BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtVesselClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtClearedByClientBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtClearedByClient6BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtClearedByDeptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtConsoJobTypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtTitleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage1.SuspendLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage2.SuspendLayout()
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtIDFsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtMemoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtMemoStaffRecipientsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtMemoDeptRecipientsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtClearedByClientTotalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsManagement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtClearedByClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtClearedByMonthBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtClearedByQuarterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtClearedByClient5BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtClearedByClientTotal30BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtVesselClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtClearedByClientBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtClearedByClient6BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtClearedByDeptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtConsoJobTypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtDatesBindingSource
        '
        Me.dtDatesBindingSource.DataMember = "dtDates"
        Me.dtDatesBindingSource.DataSource = Me.dsInvoice
        '
        'dsInvoice
        '
        Me.dsInvoice.DataSetName = "dsInvoice"
        Me.dsInvoice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'DtTitleBindingSource
        '
        Me.DtTitleBindingSource.DataMember = "dtTitle"
        Me.DtTitleBindingSource.DataSource = Me.DsReports
        '
        'DsReports
        '
        Me.DsReports.DataSetName = "dsReports"
        Me.DsReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.Panel1)
        Me.KryptonPanel2.Controls.Add(Me.rbDateReceived)
        Me.KryptonPanel2.Controls.Add(Me.rbDateCleared)
        Me.KryptonPanel2.Controls.Add(Me.btnReport)
        Me.KryptonPanel2.Controls.Add(Me.Label1)
        Me.KryptonPanel2.Controls.Add(Me.Label2)
        Me.KryptonPanel2.Controls.Add(Me.Label3)
        Me.KryptonPanel2.Controls.Add(Me.cboClientDate)
        Me.KryptonPanel2.Controls.Add(Me.dtpCToDate)
        Me.KryptonPanel2.Controls.Add(Me.dtpCFromDate)
        Me.KryptonPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel2.Size = New System.Drawing.Size(1010, 34)
        Me.KryptonPanel2.TabIndex = 8
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.rbImport)
        Me.Panel1.Location = New System.Drawing.Point(863, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(91, 21)
        Me.Panel1.TabIndex = 85
        Me.Panel1.Visible = False
        '
        'rbImport
        '
        Me.rbImport.AutoSize = True
        Me.rbImport.BackColor = System.Drawing.Color.Transparent
        Me.rbImport.Checked = True
        Me.rbImport.Location = New System.Drawing.Point(15, 3)
        Me.rbImport.Name = "rbImport"
        Me.rbImport.Size = New System.Drawing.Size(54, 17)
        Me.rbImport.TabIndex = 81
        Me.rbImport.TabStop = True
        Me.rbImport.Text = "Import"
        Me.rbImport.UseVisualStyleBackColor = False
        '
        'rbDateReceived
        '
        Me.rbDateReceived.AutoSize = True
        Me.rbDateReceived.BackColor = System.Drawing.Color.Transparent
        Me.rbDateReceived.Checked = True
        Me.rbDateReceived.Location = New System.Drawing.Point(325, 10)
        Me.rbDateReceived.Name = "rbDateReceived"
        Me.rbDateReceived.Size = New System.Drawing.Size(112, 17)
        Me.rbDateReceived.TabIndex = 84
        Me.rbDateReceived.TabStop = True
        Me.rbDateReceived.Text = "By Date Received"
        Me.rbDateReceived.UseVisualStyleBackColor = False
        '
        'rbDateCleared
        '
        Me.rbDateCleared.AutoSize = True
        Me.rbDateCleared.BackColor = System.Drawing.Color.Transparent
        Me.rbDateCleared.Location = New System.Drawing.Point(451, 9)
        Me.rbDateCleared.Name = "rbDateCleared"
        Me.rbDateCleared.Size = New System.Drawing.Size(102, 17)
        Me.rbDateCleared.TabIndex = 83
        Me.rbDateCleared.Text = "By Date Cleared"
        Me.rbDateCleared.UseVisualStyleBackColor = False
        '
        'btnReport
        '
        Me.btnReport.Location = New System.Drawing.Point(927, 8)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(71, 23)
        Me.btnReport.TabIndex = 80
        Me.btnReport.Text = "Report"
        Me.btnReport.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(559, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 16)
        Me.Label1.TabIndex = 77
        Me.Label1.Text = "From:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(756, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 16)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "To:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(126, 15)
        Me.Label3.TabIndex = 75
        Me.Label3.Text = "Period Under Review:"
        '
        'cboClientDate
        '
        Me.cboClientDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClientDate.FormattingEnabled = True
        Me.cboClientDate.Items.AddRange(New Object() {"First Quarter", "Second Quarter", "Third Quarter", "Fourth Quarter", "This year to date", "Today", "Yesterday", "This month", "Last month", "This month to date", "Next month", "Next two months", "This year", "Last year"})
        Me.cboClientDate.Location = New System.Drawing.Point(142, 9)
        Me.cboClientDate.Name = "cboClientDate"
        Me.cboClientDate.Size = New System.Drawing.Size(169, 21)
        Me.cboClientDate.TabIndex = 71
        '
        'dtpCToDate
        '
        Me.dtpCToDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpCToDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCToDate.Location = New System.Drawing.Point(790, 9)
        Me.dtpCToDate.Name = "dtpCToDate"
        Me.dtpCToDate.Size = New System.Drawing.Size(129, 20)
        Me.dtpCToDate.TabIndex = 70
        '
        'dtpCFromDate
        '
        Me.dtpCFromDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpCFromDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCFromDate.Location = New System.Drawing.Point(607, 9)
        Me.dtpCFromDate.Name = "dtpCFromDate"
        Me.dtpCFromDate.Size = New System.Drawing.Size(129, 20)
        Me.dtpCFromDate.TabIndex = 69
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'ReportViewer3
        '
        Me.ReportViewer3.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dtDates"
        ReportDataSource1.Value = Me.dtDatesBindingSource
        ReportDataSource2.Name = "dtCompany"
        ReportDataSource2.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource3.Name = "dtTotalCleared"
        ReportDataSource3.Value = Me.DtClearedByClientTotalBindingSource
        ReportDataSource4.Name = "dtExportClient"
        ReportDataSource4.Value = Me.dtClearedByClientBindingSource
        ReportDataSource5.Name = "dtContainersMonth"
        ReportDataSource5.Value = Me.DtClearedByMonthBindingSource
        ReportDataSource6.Name = "dtClearedQuarter"
        ReportDataSource6.Value = Me.DtClearedByQuarterBindingSource
        ReportDataSource7.Name = "dtTitle"
        ReportDataSource7.Value = Me.DtTitleBindingSource
        ReportDataSource8.Name = "dtConsoJobType"
        ReportDataSource8.Value = Me.DtConsoJobTypeBindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "FreightUI.rptConsolReport.rdlc"
        Me.ReportViewer3.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.Size = New System.Drawing.Size(1008, 290)
        Me.ReportViewer3.TabIndex = 9
        '
        'KryptonNavigator1
        '
        Me.KryptonNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonNavigator1.Location = New System.Drawing.Point(0, 34)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage1, Me.KryptonPage2})
        Me.KryptonNavigator1.SelectedIndex = 0
        Me.KryptonNavigator1.Size = New System.Drawing.Size(1010, 317)
        Me.KryptonNavigator1.TabIndex = 10
        Me.KryptonNavigator1.Text = "KryptonNavigator1"
        '
        'KryptonPage1
        '
        Me.KryptonPage1.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage1.Controls.Add(Me.ReportViewer3)
        Me.KryptonPage1.Flags = 65534
        Me.KryptonPage1.LastVisibleSet = True
        Me.KryptonPage1.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage1.Name = "KryptonPage1"
        Me.KryptonPage1.Size = New System.Drawing.Size(1008, 290)
        Me.KryptonPage1.Text = "CONSOL SUMMARY"
        Me.KryptonPage1.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage1.UniqueName = "9506807959574D24CD991EC8C21E73F5"
        '
        'KryptonPage2
        '
        Me.KryptonPage2.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage2.Controls.Add(Me.ReportViewer1)
        Me.KryptonPage2.Flags = 65534
        Me.KryptonPage2.LastVisibleSet = True
        Me.KryptonPage2.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage2.Name = "KryptonPage2"
        Me.KryptonPage2.Size = New System.Drawing.Size(1008, 290)
        Me.KryptonPage2.Text = "CLIENT SUMMARY"
        Me.KryptonPage2.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage2.UniqueName = "CFCAB2E7CFD64386728014CF4AC017B0"
        Me.KryptonPage2.Visible = False
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource9.Name = "dsContainerClient"
        ReportDataSource9.Value = Me.dtClearedByClientBindingSource
        ReportDataSource10.Name = "dtDates"
        ReportDataSource10.Value = Me.dtDatesBindingSource
        ReportDataSource11.Name = "dtCompany"
        ReportDataSource11.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource12.Name = "dsContainerClients5"
        ReportDataSource12.Value = Me.dtClearedByClient5BindingSource
        ReportDataSource13.Name = "dtTotalCleared"
        ReportDataSource13.Value = Me.DtClearedByClientTotalBindingSource
        ReportDataSource14.Name = "dtTitle"
        ReportDataSource14.Value = Me.DtTitleBindingSource
        ReportDataSource15.Name = "dsContainerClient30"
        ReportDataSource15.Value = Me.dtClearedByClientTotal30BindingSource
        ReportDataSource16.Name = "dtVesselClient"
        ReportDataSource16.Value = Me.DtVesselClientBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource11)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource12)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource13)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource14)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource15)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource16)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptImportClientSummary.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1008, 290)
        Me.ReportViewer1.TabIndex = 10
        '
        'dsOtherExpenses
        '
        Me.dsOtherExpenses.DataSetName = "dsOtherExpenses"
        Me.dsOtherExpenses.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtIDFsBindingSource
        '
        Me.dtIDFsBindingSource.DataMember = "dtIDFs"
        Me.dtIDFsBindingSource.DataSource = Me.dsOtherExpenses
        '
        'ProjectReport
        '
        Me.ProjectReport.DataSetName = "ProjectReport"
        Me.ProjectReport.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtMemoBindingSource
        '
        Me.dtMemoBindingSource.DataMember = "dtMemo"
        Me.dtMemoBindingSource.DataSource = Me.ProjectReport
        '
        'dtMemoStaffRecipientsBindingSource
        '
        Me.dtMemoStaffRecipientsBindingSource.DataMember = "dtMemoStaffRecipients"
        Me.dtMemoStaffRecipientsBindingSource.DataSource = Me.ProjectReport
        '
        'dtMemoDeptRecipientsBindingSource
        '
        Me.dtMemoDeptRecipientsBindingSource.DataMember = "dtMemoDeptRecipients"
        Me.dtMemoDeptRecipientsBindingSource.DataSource = Me.ProjectReport
        '
        'dtCurrencyBindingSource
        '
        Me.dtCurrencyBindingSource.DataMember = "dtCurrency"
        Me.dtCurrencyBindingSource.DataSource = Me.dsFreight
        '
        'DtClearedByClientTotalBindingSource
        '
        Me.DtClearedByClientTotalBindingSource.DataMember = "dtClearedByClientTotal"
        Me.DtClearedByClientTotalBindingSource.DataSource = Me.dsManagement
        '
        'dsManagement
        '
        Me.dsManagement.DataSetName = "dsManagement"
        Me.dsManagement.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtClearedByClientBindingSource
        '
        Me.dtClearedByClientBindingSource.DataMember = "dtClearedByClient"
        Me.dtClearedByClientBindingSource.DataSource = Me.dsManagement
        '
        'DtClearedByMonthBindingSource
        '
        Me.DtClearedByMonthBindingSource.DataMember = "dtClearedByMonth"
        Me.DtClearedByMonthBindingSource.DataSource = Me.dsManagement
        '
        'DtClearedByQuarterBindingSource
        '
        Me.DtClearedByQuarterBindingSource.DataMember = "dtClearedByQuarter"
        Me.DtClearedByQuarterBindingSource.DataSource = Me.dsManagement
        '
        'dtClearedByClient5BindingSource
        '
        Me.dtClearedByClient5BindingSource.DataMember = "dtClearedByClient5"
        Me.dtClearedByClient5BindingSource.DataSource = Me.dsManagement
        '
        'dtClearedByClientTotal30BindingSource
        '
        Me.dtClearedByClientTotal30BindingSource.DataMember = "dtClearedByClientTotal30"
        Me.dtClearedByClientTotal30BindingSource.DataSource = Me.dsManagement
        '
        'DtVesselClientBindingSource
        '
        Me.DtVesselClientBindingSource.DataMember = "dtVesselClient"
        Me.DtVesselClientBindingSource.DataSource = Me.dsManagement
        '
        'DtClearedByClientBindingSource1
        '
        Me.DtClearedByClientBindingSource1.DataMember = "dtClearedByClient"
        Me.DtClearedByClientBindingSource1.DataSource = Me.dsManagement
        '
        'DtClearedByClient6BindingSource
        '
        Me.DtClearedByClient6BindingSource.DataMember = "dtClearedByClient5"
        Me.DtClearedByClient6BindingSource.DataSource = Me.dsManagement
        '
        'DtClearedByDeptBindingSource
        '
        Me.DtClearedByDeptBindingSource.DataMember = "dtClearedByDept"
        Me.DtClearedByDeptBindingSource.DataSource = Me.dsManagement
        '
        'DtConsoJobTypeBindingSource
        '
        Me.DtConsoJobTypeBindingSource.DataMember = "dtConsoJobType"
        Me.DtConsoJobTypeBindingSource.DataSource = Me.dsManagement
        '
        'UIConsolSummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1010, 351)
        Me.Controls.Add(Me.KryptonNavigator1)
        Me.Controls.Add(Me.KryptonPanel2)
        Me.Name = "UIConsolSummary"
        Me.Text = "CONSOL OVERSEAS SUMMARY"
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtTitleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.KryptonPanel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage2.ResumeLayout(False)
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtIDFsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtMemoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtMemoStaffRecipientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtMemoDeptRecipientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtClearedByClientTotalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsManagement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtClearedByClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtClearedByMonthBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtClearedByQuarterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtClearedByClient5BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtClearedByClientTotal30BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtVesselClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtClearedByClientBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtClearedByClient6BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtClearedByDeptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtConsoJobTypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents rbDateReceived As System.Windows.Forms.RadioButton
    Friend WithEvents rbDateCleared As System.Windows.Forms.RadioButton
    Friend WithEvents rbImport As System.Windows.Forms.RadioButton
    Friend WithEvents btnReport As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboClientDate As System.Windows.Forms.ComboBox
    Friend WithEvents dtpCToDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpCFromDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents ReportViewer3 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtClearedByClientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsManagement As FreightUI.dsManagement
    Friend WithEvents dtDatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsInvoice As FreightUI.dsInvoice
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents DtClearedByClient6BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtClearedByClientTotalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtClearedByDeptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtClearedByMonthBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtClearedByQuarterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtTitleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsReports As FreightUI.dsReports
    Friend WithEvents KryptonNavigator1 As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents KryptonPage1 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonPage2 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtClearedByClient5BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtClearedByClientTotal30BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtVesselClientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsOtherExpenses As FreightUI.dsOtherExpenses
    Friend WithEvents dtIDFsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProjectReport As FreightUI.ProjectReport
    Friend WithEvents dtMemoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtMemoStaffRecipientsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtMemoDeptRecipientsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtCurrencyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtClearedByClientBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtConsoJobTypeBindingSource As System.Windows.Forms.BindingSource
End Class
