<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIBillOfEntryReports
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
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource8 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource9 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource10 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource11 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource12 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource13 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource14 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.DtCurrencyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.DtConsoReportsSumBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsNorrarix = New FreightUI.dsNorrarix()
        Me.DtDatesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtTitleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsReports = New FreightUI.dsReports()
        Me.DtValidatedFilesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtValidatedFilesExportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtPostEntriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.rptBOELevel = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage3 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer4 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.btnReport = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpto = New System.Windows.Forms.DateTimePicker()
        Me.dtpfrom = New System.Windows.Forms.DateTimePicker()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.dtCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtConsoReportsSumBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KryptonPage4 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.DtBOELevelBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsTracking = New FreightUI.dsTracking()
        Me.dtBOEVehicleTrackingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtBOELevelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dtBOELevel1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DtCurrencyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtConsoReportsSumBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsNorrarix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtDatesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTitleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtValidatedFilesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtValidatedFilesExportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtPostEntriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage1.SuspendLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage2.SuspendLayout()
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage3.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtConsoReportsSumBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPage4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage4.SuspendLayout()
        CType(Me.DtBOELevelBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsTracking, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBOEVehicleTrackingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBOELevelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBOELevel1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DtCurrencyBindingSource1
        '
        Me.DtCurrencyBindingSource1.DataMember = "dtCurrency"
        Me.DtCurrencyBindingSource1.DataSource = Me.dsInvoice
        '
        'dsInvoice
        '
        Me.dsInvoice.DataSetName = "dsInvoice"
        Me.dsInvoice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtConsoReportsSumBindingSource1
        '
        Me.DtConsoReportsSumBindingSource1.DataMember = "dtConsoReportsSum"
        Me.DtConsoReportsSumBindingSource1.DataSource = Me.dsNorrarix
        '
        'dsNorrarix
        '
        Me.dsNorrarix.DataSetName = "dsNorrarix"
        Me.dsNorrarix.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtDatesBindingSource1
        '
        Me.DtDatesBindingSource1.DataMember = "dtDates"
        Me.DtDatesBindingSource1.DataSource = Me.dsInvoice
        '
        'dtTitleBindingSource
        '
        Me.dtTitleBindingSource.DataMember = "dtTitle"
        Me.dtTitleBindingSource.DataSource = Me.dsReports
        '
        'dsReports
        '
        Me.dsReports.DataSetName = "dsReports"
        Me.dsReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtValidatedFilesBindingSource
        '
        Me.DtValidatedFilesBindingSource.DataMember = "dtValidatedFiles"
        Me.DtValidatedFilesBindingSource.DataSource = Me.dsNorrarix
        '
        'DtValidatedFilesExportBindingSource
        '
        Me.DtValidatedFilesExportBindingSource.DataMember = "dtValidatedFilesExport"
        Me.DtValidatedFilesExportBindingSource.DataSource = Me.dsNorrarix
        '
        'DtPostEntriesBindingSource
        '
        Me.DtPostEntriesBindingSource.DataMember = "dtPostEntries"
        Me.DtPostEntriesBindingSource.DataSource = Me.dsNorrarix
        '
        'dtDatesBindingSource
        '
        Me.dtDatesBindingSource.DataMember = "dtDates"
        Me.dtDatesBindingSource.DataSource = Me.dsInvoice
        '
        'KryptonNavigator1
        '
        Me.KryptonNavigator1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonNavigator1.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.KryptonNavigator1.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.KryptonNavigator1.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.KryptonNavigator1.Location = New System.Drawing.Point(1, 55)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage1, Me.KryptonPage2, Me.KryptonPage3, Me.KryptonPage4})
        Me.KryptonNavigator1.SelectedIndex = 3
        Me.KryptonNavigator1.Size = New System.Drawing.Size(932, 464)
        Me.KryptonNavigator1.TabIndex = 0
        Me.KryptonNavigator1.Text = "KryptonNavigator1"
        '
        'KryptonPage1
        '
        Me.KryptonPage1.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage1.Controls.Add(Me.rptBOELevel)
        Me.KryptonPage1.Flags = 65534
        Me.KryptonPage1.LastVisibleSet = True
        Me.KryptonPage1.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage1.Name = "KryptonPage1"
        Me.KryptonPage1.Size = New System.Drawing.Size(930, 437)
        Me.KryptonPage1.Text = "CORE OFFENCES"
        Me.KryptonPage1.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage1.UniqueName = "8A9F30ECEF3640B153B10024A950C288"
        '
        'rptBOELevel
        '
        Me.rptBOELevel.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource7.Name = "dsTracking_dtBOELevel"
        ReportDataSource7.Value = Me.DtBOELevelBindingSource1
        Me.rptBOELevel.LocalReport.DataSources.Add(ReportDataSource7)
        Me.rptBOELevel.LocalReport.ReportEmbeddedResource = "FreightUI.rptBOECoreOffense.rdlc"
        Me.rptBOELevel.Location = New System.Drawing.Point(0, 0)
        Me.rptBOELevel.Name = "rptBOELevel"
        Me.rptBOELevel.Size = New System.Drawing.Size(930, 437)
        Me.rptBOELevel.TabIndex = 1
        '
        'KryptonPage2
        '
        Me.KryptonPage2.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage2.Controls.Add(Me.ReportViewer1)
        Me.KryptonPage2.Flags = 65534
        Me.KryptonPage2.LastVisibleSet = True
        Me.KryptonPage2.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage2.Name = "KryptonPage2"
        Me.KryptonPage2.Size = New System.Drawing.Size(930, 437)
        Me.KryptonPage2.Text = "VEHICLE TRACKING"
        Me.KryptonPage2.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage2.UniqueName = "E4C2F0E06B1C464836B3D01B1CB8D5DE"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource8.Name = "dsTracking_dtBOELevel"
        ReportDataSource8.Value = Me.dtBOEVehicleTrackingBindingSource
        ReportDataSource9.Name = "dtCurrency"
        ReportDataSource9.Value = Me.DtCurrencyBindingSource1
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptBOECarTracking.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(930, 437)
        Me.ReportViewer1.TabIndex = 3
        '
        'KryptonPage3
        '
        Me.KryptonPage3.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage3.Controls.Add(Me.ReportViewer4)
        Me.KryptonPage3.Flags = 65534
        Me.KryptonPage3.LastVisibleSet = True
        Me.KryptonPage3.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage3.Name = "KryptonPage3"
        Me.KryptonPage3.Size = New System.Drawing.Size(930, 437)
        Me.KryptonPage3.Text = "DUTY ADVICE / VALIDATED FILES / POST ENTRIES"
        Me.KryptonPage3.ToolTipTitle = "DUTY ADVICE / VALIDATED FILES / POST ENTRIES"
        Me.KryptonPage3.UniqueName = "97B38043E1044DC8C0BDF3F7A5CBD3FD"
        '
        'ReportViewer4
        '
        Me.ReportViewer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer4.DocumentMapWidth = 48
        ReportDataSource10.Name = "dtConsoReports"
        ReportDataSource10.Value = Me.DtConsoReportsSumBindingSource1
        ReportDataSource11.Name = "dsInvoice_dtDates"
        ReportDataSource11.Value = Me.DtDatesBindingSource1
        ReportDataSource12.Name = "dsReports_dtTitle"
        ReportDataSource12.Value = Me.dtTitleBindingSource
        ReportDataSource13.Name = "dtValidatedFiles"
        ReportDataSource13.Value = Me.DtValidatedFilesBindingSource
        ReportDataSource14.Name = "dtValidatedFilesExport"
        ReportDataSource14.Value = Me.DtValidatedFilesExportBindingSource
        ReportDataSource1.Name = "dtPostEntry"
        ReportDataSource1.Value = Me.DtPostEntriesBindingSource
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource11)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource12)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource13)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource14)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer4.LocalReport.ReportEmbeddedResource = "FreightUI.rptDutyAdviceSummary.rdlc"
        Me.ReportViewer4.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer4.Name = "ReportViewer4"
        Me.ReportViewer4.Size = New System.Drawing.Size(930, 437)
        Me.ReportViewer4.TabIndex = 2
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel1.Controls.Add(Me.btnReport)
        Me.KryptonPanel1.Controls.Add(Me.Label6)
        Me.KryptonPanel1.Controls.Add(Me.cboDate)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel1.Controls.Add(Me.dtpto)
        Me.KryptonPanel1.Controls.Add(Me.dtpfrom)
        Me.KryptonPanel1.Location = New System.Drawing.Point(1, 1)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(930, 52)
        Me.KryptonPanel1.TabIndex = 1
        '
        'btnReport
        '
        Me.btnReport.Location = New System.Drawing.Point(784, 15)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(111, 32)
        Me.btnReport.TabIndex = 16
        Me.btnReport.Values.Text = "Report"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(11, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 15)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Dates:"
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(60, 15)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(230, 21)
        Me.cboDate.TabIndex = 14
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(565, 15)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel3.TabIndex = 12
        Me.KryptonLabel3.Values.Text = "End Date"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(308, 15)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel2.TabIndex = 13
        Me.KryptonLabel2.Values.Text = "Start Date"
        '
        'dtpto
        '
        Me.dtpto.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpto.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpto.Location = New System.Drawing.Point(628, 15)
        Me.dtpto.Name = "dtpto"
        Me.dtpto.Size = New System.Drawing.Size(144, 20)
        Me.dtpto.TabIndex = 10
        '
        'dtpfrom
        '
        Me.dtpfrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpfrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpfrom.Location = New System.Drawing.Point(376, 15)
        Me.dtpfrom.Name = "dtpfrom"
        Me.dtpfrom.Size = New System.Drawing.Size(139, 20)
        Me.dtpfrom.TabIndex = 11
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'dtCurrencyBindingSource
        '
        Me.dtCurrencyBindingSource.DataMember = "dtCurrency"
        Me.dtCurrencyBindingSource.DataSource = Me.dsInvoice
        '
        'dtConsoReportsSumBindingSource
        '
        Me.dtConsoReportsSumBindingSource.DataMember = "dtConsoReportsSum"
        Me.dtConsoReportsSumBindingSource.DataSource = Me.dsNorrarix
        '
        'KryptonPage4
        '
        Me.KryptonPage4.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage4.Controls.Add(Me.ReportViewer2)
        Me.KryptonPage4.Flags = 65534
        Me.KryptonPage4.LastVisibleSet = True
        Me.KryptonPage4.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage4.Name = "KryptonPage4"
        Me.KryptonPage4.Size = New System.Drawing.Size(930, 437)
        Me.KryptonPage4.Text = "DUTIES PAID"
        Me.KryptonPage4.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage4.UniqueName = "C8543E293106462CC7929025F565FE4A"
        '
        'DtBOELevelBindingSource1
        '
        Me.DtBOELevelBindingSource1.DataMember = "dtBOELevel"
        Me.DtBOELevelBindingSource1.DataSource = Me.dsTracking
        '
        'dsTracking
        '
        Me.dsTracking.DataSetName = "dsTracking"
        Me.dsTracking.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtBOEVehicleTrackingBindingSource
        '
        Me.dtBOEVehicleTrackingBindingSource.DataMember = "dtBOEVehicleTracking"
        Me.dtBOEVehicleTrackingBindingSource.DataSource = Me.dsTracking
        '
        'dtBOELevelBindingSource
        '
        Me.dtBOELevelBindingSource.DataMember = "dtBOELevel"
        Me.dtBOELevelBindingSource.DataSource = Me.dsTracking
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportViewer2.DocumentMapWidth = 48
        ReportDataSource2.Name = "dsTracking_dtBOELevel1"
        ReportDataSource2.Value = Me.dtBOELevel1BindingSource
        ReportDataSource3.Name = "dtDates"
        ReportDataSource3.Value = Me.dtDatesBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "FreightUI.rptDutiesPaid.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(930, 437)
        Me.ReportViewer2.TabIndex = 3
        '
        'dtBOELevel1BindingSource
        '
        Me.dtBOELevel1BindingSource.DataMember = "dtBOELevel1"
        Me.dtBOELevel1BindingSource.DataSource = Me.dsTracking
        '
        'UIBillOfEntryReports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(934, 519)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.KryptonNavigator1)
        Me.Name = "UIBillOfEntryReports"
        Me.Text = "Bill Of Entry Reports"
        CType(Me.DtCurrencyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtConsoReportsSumBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsNorrarix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtDatesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTitleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtValidatedFilesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtValidatedFilesExportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtPostEntriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage2.ResumeLayout(False)
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage3.ResumeLayout(False)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtConsoReportsSumBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPage4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage4.ResumeLayout(False)
        CType(Me.DtBOELevelBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsTracking, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBOEVehicleTrackingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBOELevelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBOELevel1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KryptonNavigator1 As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents KryptonPage1 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonPage2 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents rptBOELevel As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtBOELevelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsTracking As FreightUI.dsTracking
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnReport As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Label6 As Label
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpto As DateTimePicker
    Friend WithEvents dtpfrom As DateTimePicker
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents KryptonPage3 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer4 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtConsoReportsSumBindingSource As BindingSource
    Friend WithEvents dsNorrarix As FreightUI.dsNorrarix
    Friend WithEvents dtDatesBindingSource As BindingSource
    Friend WithEvents dsInvoice As FreightUI.dsInvoice
    Friend WithEvents dtTitleBindingSource As BindingSource
    Friend WithEvents dsReports As FreightUI.dsReports
    Friend WithEvents DtDatesBindingSource1 As BindingSource
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtBOEVehicleTrackingBindingSource As BindingSource
    Friend WithEvents dtCurrencyBindingSource As BindingSource
    Friend WithEvents DtCurrencyBindingSource1 As BindingSource
    Friend WithEvents DtBOELevelBindingSource1 As BindingSource
    Friend WithEvents DtConsoReportsSumBindingSource1 As BindingSource
    Friend WithEvents DtValidatedFilesBindingSource As BindingSource
    Friend WithEvents DtValidatedFilesExportBindingSource As BindingSource
    Friend WithEvents DtPostEntriesBindingSource As BindingSource
    Friend WithEvents KryptonPage4 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtBOELevel1BindingSource As BindingSource
End Class
