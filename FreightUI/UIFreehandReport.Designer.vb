<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIFreehandReport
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
        Me.DtDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsInvoice = New FreightUI.dsInvoice()
        Me.DtTitleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReports = New FreightUI.dsReports()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboFreeHandStatus = New Stimulsoft.Controls.StiComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpto = New System.Windows.Forms.DateTimePicker()
        Me.dtpfrom = New System.Windows.Forms.DateTimePicker()
        Me.btnRefresh = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage3 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage5 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.rptAllPeriodicReports = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage4 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer4 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dtFreeHandBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsNorrarix = New FreightUI.dsNorrarix()
        Me.DtPickUpBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtConsoReportsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtConsoReportsLeadsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtPickUpBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtConsoClearedBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtExportByLogDateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtExportLogDateSummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtConsoReportsLeadsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtExportShippedBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtConsoReportsSumBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtExportSummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsNorrarixBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtConsoReportsSumBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DtDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtTitleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage1.SuspendLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage2.SuspendLayout()
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage3.SuspendLayout()
        CType(Me.KryptonPage5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage5.SuspendLayout()
        CType(Me.KryptonPage4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage4.SuspendLayout()
        CType(Me.dtFreeHandBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsNorrarix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtPickUpBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtConsoReportsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtConsoReportsLeadsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtPickUpBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtConsoClearedBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtExportByLogDateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtExportLogDateSummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtConsoReportsLeadsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtExportShippedBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtConsoReportsSumBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtExportSummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsNorrarixBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtConsoReportsSumBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DtDatesBindingSource
        '
        Me.DtDatesBindingSource.DataMember = "dtDates"
        Me.DtDatesBindingSource.DataSource = Me.DsInvoice
        '
        'DsInvoice
        '
        Me.DsInvoice.DataSetName = "dsInvoice"
        Me.DsInvoice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(597, 9)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(106, 20)
        Me.KryptonLabel1.TabIndex = 181
        Me.KryptonLabel1.Values.Text = "Free Hand Status:"
        Me.KryptonLabel1.Visible = False
        '
        'cboFreeHandStatus
        '
        Me.cboFreeHandStatus.FormattingEnabled = True
        Me.cboFreeHandStatus.Items.AddRange(New Object() {"AWAITING VESSEL", "CLEARED BY COMPANY", "PENDING RELEASE"})
        Me.cboFreeHandStatus.Location = New System.Drawing.Point(712, 9)
        Me.cboFreeHandStatus.Name = "cboFreeHandStatus"
        Me.cboFreeHandStatus.Size = New System.Drawing.Size(289, 21)
        Me.cboFreeHandStatus.Sorted = True
        Me.cboFreeHandStatus.TabIndex = 180
        Me.cboFreeHandStatus.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(33, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 15)
        Me.Label6.TabIndex = 188
        Me.Label6.Text = "Dates:"
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(82, 6)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(217, 21)
        Me.cboDate.TabIndex = 187
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(216, 38)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel3.TabIndex = 186
        Me.KryptonLabel3.Values.Text = "End Date"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(4, 36)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel2.TabIndex = 185
        Me.KryptonLabel2.Values.Text = "Start Date"
        '
        'dtpto
        '
        Me.dtpto.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpto.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpto.Location = New System.Drawing.Point(279, 38)
        Me.dtpto.Name = "dtpto"
        Me.dtpto.Size = New System.Drawing.Size(130, 20)
        Me.dtpto.TabIndex = 183
        '
        'dtpfrom
        '
        Me.dtpfrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpfrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpfrom.Location = New System.Drawing.Point(72, 37)
        Me.dtpfrom.Name = "dtpfrom"
        Me.dtpfrom.Size = New System.Drawing.Size(138, 20)
        Me.dtpfrom.TabIndex = 184
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(307, 4)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(102, 26)
        Me.btnRefresh.TabIndex = 182
        Me.btnRefresh.Values.Text = "&Search Date"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel1.Controls.Add(Me.cboDate)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Controls.Add(Me.Label6)
        Me.KryptonPanel1.Controls.Add(Me.cboFreeHandStatus)
        Me.KryptonPanel1.Controls.Add(Me.btnRefresh)
        Me.KryptonPanel1.Controls.Add(Me.dtpfrom)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel1.Controls.Add(Me.dtpto)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel1.Location = New System.Drawing.Point(2, 2)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Black
        Me.KryptonPanel1.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(1022, 62)
        Me.KryptonPanel1.TabIndex = 189
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dtFreehand"
        ReportDataSource1.Value = Me.dtFreeHandBindingSource
        ReportDataSource2.Name = "dsInvoice_dtDates"
        ReportDataSource2.Value = Me.DtDatesBindingSource
        ReportDataSource3.Name = "dsReports_dtTitle"
        ReportDataSource3.Value = Me.DtTitleBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptFreeHand.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1012, 447)
        Me.ReportViewer1.TabIndex = 190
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
        Me.KryptonNavigator1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KryptonNavigator1.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.KryptonNavigator1.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.KryptonNavigator1.Location = New System.Drawing.Point(2, 71)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage1, Me.KryptonPage2, Me.KryptonPage3, Me.KryptonPage5, Me.KryptonPage4})
        Me.KryptonNavigator1.SelectedIndex = 4
        Me.KryptonNavigator1.Size = New System.Drawing.Size(1022, 480)
        Me.KryptonNavigator1.TabIndex = 191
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
        Me.KryptonPage1.Size = New System.Drawing.Size(1020, 453)
        Me.KryptonPage1.Text = "FREEHAND REPORT"
        Me.KryptonPage1.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage1.UniqueName = "185409F7965141EFA49A712061F39D0E"
        '
        'KryptonPage2
        '
        Me.KryptonPage2.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage2.Controls.Add(Me.ReportViewer2)
        Me.KryptonPage2.Flags = 65534
        Me.KryptonPage2.LastVisibleSet = True
        Me.KryptonPage2.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage2.Name = "KryptonPage2"
        Me.KryptonPage2.Size = New System.Drawing.Size(1020, 453)
        Me.KryptonPage2.Text = "PICKUP REPORT"
        Me.KryptonPage2.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage2.UniqueName = "0A0C1396AA3D4FBB8999C96F9B7E571A"
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource4.Name = "dtPickUp"
        ReportDataSource4.Value = Me.DtPickUpBindingSource1
        ReportDataSource5.Name = "dsInvoice_dtDates"
        ReportDataSource5.Value = Me.DtDatesBindingSource
        ReportDataSource6.Name = "dsReports_dtTitle"
        ReportDataSource6.Value = Me.DtTitleBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "FreightUI.rptPickUp.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(1020, 453)
        Me.ReportViewer2.TabIndex = 0
        '
        'KryptonPage3
        '
        Me.KryptonPage3.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage3.Controls.Add(Me.ReportViewer3)
        Me.KryptonPage3.Flags = 65534
        Me.KryptonPage3.LastVisibleSet = True
        Me.KryptonPage3.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage3.Name = "KryptonPage3"
        Me.KryptonPage3.Size = New System.Drawing.Size(1020, 453)
        Me.KryptonPage3.Text = "LEADS && GROUPAGE"
        Me.KryptonPage3.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage3.UniqueName = "E2BE0E90951A41BB6A97FD632C5A369D"
        '
        'ReportViewer3
        '
        Me.ReportViewer3.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource7.Name = "dtConsoReports"
        ReportDataSource7.Value = Me.DtConsoReportsBindingSource
        ReportDataSource8.Name = "dsInvoice_dtDates"
        ReportDataSource8.Value = Me.DtDatesBindingSource
        ReportDataSource9.Name = "dsReports_dtTitle"
        ReportDataSource9.Value = Me.DtTitleBindingSource
        ReportDataSource10.Name = "dtConsoLeads"
        ReportDataSource10.Value = Me.DtConsoReportsLeadsBindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "FreightUI.rptConsoReport.rdlc"
        Me.ReportViewer3.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.Size = New System.Drawing.Size(1020, 453)
        Me.ReportViewer3.TabIndex = 0
        '
        'KryptonPage5
        '
        Me.KryptonPage5.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage5.Controls.Add(Me.rptAllPeriodicReports)
        Me.KryptonPage5.Flags = 65534
        Me.KryptonPage5.LastVisibleSet = True
        Me.KryptonPage5.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage5.Name = "KryptonPage5"
        Me.KryptonPage5.Size = New System.Drawing.Size(1020, 453)
        Me.KryptonPage5.Text = "ALL CONSO && EXPORT  REPORTS "
        Me.KryptonPage5.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage5.UniqueName = "95E772BBEBBE47E4E39307068B14A105"
        '
        'rptAllPeriodicReports
        '
        Me.rptAllPeriodicReports.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource11.Name = "dtFreehand"
        ReportDataSource11.Value = Me.dtFreeHandBindingSource
        ReportDataSource12.Name = "dsInvoice_dtDates"
        ReportDataSource12.Value = Me.DtDatesBindingSource
        ReportDataSource13.Name = "dsReports_dtTitle"
        ReportDataSource13.Value = Me.DtTitleBindingSource
        ReportDataSource14.Name = "dsNorrarixdtPickUp"
        ReportDataSource14.Value = Me.DtPickUpBindingSource
        ReportDataSource15.Name = "dsNorrarixdtConsoReports"
        ReportDataSource15.Value = Me.DtConsoReportsBindingSource
        ReportDataSource16.Name = "dtNorrarixdtClearedContainers"
        ReportDataSource16.Value = Me.dtConsoClearedBindingSource
        ReportDataSource17.Name = "dtExportByLogDate"
        ReportDataSource17.Value = Me.DtExportByLogDateBindingSource
        ReportDataSource18.Name = "dsExportSummary"
        ReportDataSource18.Value = Me.DtExportLogDateSummaryBindingSource
        ReportDataSource19.Name = "dtConsoLeads"
        ReportDataSource19.Value = Me.DtConsoReportsLeadsBindingSource1
        ReportDataSource20.Name = "dtExportShipped"
        ReportDataSource20.Value = Me.DtExportShippedBindingSource
        Me.rptAllPeriodicReports.LocalReport.DataSources.Add(ReportDataSource11)
        Me.rptAllPeriodicReports.LocalReport.DataSources.Add(ReportDataSource12)
        Me.rptAllPeriodicReports.LocalReport.DataSources.Add(ReportDataSource13)
        Me.rptAllPeriodicReports.LocalReport.DataSources.Add(ReportDataSource14)
        Me.rptAllPeriodicReports.LocalReport.DataSources.Add(ReportDataSource15)
        Me.rptAllPeriodicReports.LocalReport.DataSources.Add(ReportDataSource16)
        Me.rptAllPeriodicReports.LocalReport.DataSources.Add(ReportDataSource17)
        Me.rptAllPeriodicReports.LocalReport.DataSources.Add(ReportDataSource18)
        Me.rptAllPeriodicReports.LocalReport.DataSources.Add(ReportDataSource19)
        Me.rptAllPeriodicReports.LocalReport.DataSources.Add(ReportDataSource20)
        Me.rptAllPeriodicReports.LocalReport.ReportEmbeddedResource = "FreightUI.rptFreeHandPickUp.rdlc"
        Me.rptAllPeriodicReports.Location = New System.Drawing.Point(0, 0)
        Me.rptAllPeriodicReports.Name = "rptAllPeriodicReports"
        Me.rptAllPeriodicReports.Size = New System.Drawing.Size(1020, 453)
        Me.rptAllPeriodicReports.TabIndex = 2
        '
        'KryptonPage4
        '
        Me.KryptonPage4.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage4.Controls.Add(Me.ReportViewer4)
        Me.KryptonPage4.Flags = 65534
        Me.KryptonPage4.LastVisibleSet = True
        Me.KryptonPage4.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage4.Name = "KryptonPage4"
        Me.KryptonPage4.Size = New System.Drawing.Size(1020, 453)
        Me.KryptonPage4.Text = "SUMMARY (CONSO. DEPT)"
        Me.KryptonPage4.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage4.UniqueName = "1DDF3E9BB5174A88B09D10B5DC7E0527"
        '
        'ReportViewer4
        '
        Me.ReportViewer4.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource21.Name = "dtConsoReportsSum"
        ReportDataSource21.Value = Me.DtConsoReportsSumBindingSource1
        ReportDataSource22.Name = "dsInvoice_dtDates"
        ReportDataSource22.Value = Me.DtDatesBindingSource
        ReportDataSource23.Name = "dsReports_dtTitle"
        ReportDataSource23.Value = Me.DtTitleBindingSource
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource21)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource22)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource23)
        Me.ReportViewer4.LocalReport.ReportEmbeddedResource = "FreightUI.rptConsoReportSummary.rdlc"
        Me.ReportViewer4.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer4.Name = "ReportViewer4"
        Me.ReportViewer4.Size = New System.Drawing.Size(1020, 453)
        Me.ReportViewer4.TabIndex = 1
        '
        'dtFreeHandBindingSource
        '
        Me.dtFreeHandBindingSource.DataMember = "dtFreeHand"
        Me.dtFreeHandBindingSource.DataSource = Me.dsNorrarix
        '
        'dsNorrarix
        '
        Me.dsNorrarix.DataSetName = "dsNorrarix"
        Me.dsNorrarix.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtPickUpBindingSource1
        '
        Me.DtPickUpBindingSource1.DataMember = "dtPickUp"
        Me.DtPickUpBindingSource1.DataSource = Me.dsNorrarix
        '
        'DtConsoReportsBindingSource
        '
        Me.DtConsoReportsBindingSource.DataMember = "dtConsoReports"
        Me.DtConsoReportsBindingSource.DataSource = Me.dsNorrarix
        '
        'DtConsoReportsLeadsBindingSource
        '
        Me.DtConsoReportsLeadsBindingSource.DataMember = "dtConsoReportsLeads"
        Me.DtConsoReportsLeadsBindingSource.DataSource = Me.dsNorrarix
        '
        'DtPickUpBindingSource
        '
        Me.DtPickUpBindingSource.DataMember = "dtPickUp"
        Me.DtPickUpBindingSource.DataSource = Me.dsNorrarix
        '
        'dtConsoClearedBindingSource
        '
        Me.dtConsoClearedBindingSource.DataMember = "dtConsoCleared"
        Me.dtConsoClearedBindingSource.DataSource = Me.dsNorrarix
        '
        'DtExportByLogDateBindingSource
        '
        Me.DtExportByLogDateBindingSource.DataMember = "dtExportByLogDate"
        Me.DtExportByLogDateBindingSource.DataSource = Me.dsNorrarix
        '
        'DtExportLogDateSummaryBindingSource
        '
        Me.DtExportLogDateSummaryBindingSource.DataMember = "dtExportLogDateSummary"
        Me.DtExportLogDateSummaryBindingSource.DataSource = Me.dsNorrarix
        '
        'DtConsoReportsLeadsBindingSource1
        '
        Me.DtConsoReportsLeadsBindingSource1.DataMember = "dtConsoReportsLeads"
        Me.DtConsoReportsLeadsBindingSource1.DataSource = Me.dsNorrarix
        '
        'DtExportShippedBindingSource
        '
        Me.DtExportShippedBindingSource.DataMember = "dtExportShipped"
        Me.DtExportShippedBindingSource.DataSource = Me.dsNorrarix
        '
        'DtConsoReportsSumBindingSource
        '
        Me.DtConsoReportsSumBindingSource.DataMember = "dtConsoReportsSum"
        Me.DtConsoReportsSumBindingSource.DataSource = Me.dsNorrarix
        '
        'DtExportSummaryBindingSource
        '
        Me.DtExportSummaryBindingSource.DataMember = "dtExportSummary"
        Me.DtExportSummaryBindingSource.DataSource = Me.dsNorrarix
        '
        'DsNorrarixBindingSource
        '
        Me.DsNorrarixBindingSource.DataSource = Me.dsNorrarix
        Me.DsNorrarixBindingSource.Position = 0
        '
        'DtConsoReportsSumBindingSource1
        '
        Me.DtConsoReportsSumBindingSource1.DataMember = "dtConsoReportsSum"
        Me.DtConsoReportsSumBindingSource1.DataSource = Me.dsNorrarix
        '
        'UIFreehandReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1026, 551)
        Me.Controls.Add(Me.KryptonNavigator1)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Name = "UIFreehandReport"
        Me.Text = "Freehand & PickUp Report"
        CType(Me.DtDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtTitleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage2.ResumeLayout(False)
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage3.ResumeLayout(False)
        CType(Me.KryptonPage5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage5.ResumeLayout(False)
        CType(Me.KryptonPage4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage4.ResumeLayout(False)
        CType(Me.dtFreeHandBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsNorrarix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtPickUpBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtConsoReportsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtConsoReportsLeadsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtPickUpBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtConsoClearedBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtExportByLogDateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtExportLogDateSummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtConsoReportsLeadsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtExportShippedBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtConsoReportsSumBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtExportSummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsNorrarixBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtConsoReportsSumBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboFreeHandStatus As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpto As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpfrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnRefresh As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtFreeHandBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsNorrarix As FreightUI.dsNorrarix
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents DtDatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsInvoice As FreightUI.dsInvoice
    Friend WithEvents DtTitleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsReports As FreightUI.dsReports
    Friend WithEvents KryptonNavigator1 As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents KryptonPage1 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonPage2 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DtPickUpBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KryptonPage3 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer3 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DtConsoReportsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtPickUpBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DsNorrarixBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KryptonPage4 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer4 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DtConsoReportsSumBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KryptonPage5 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents rptAllPeriodicReports As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtConsoClearedBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtExportByLogDateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtExportSummaryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtConsoReportsLeadsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtConsoReportsLeadsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtExportShippedBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtExportLogDateSummaryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtConsoReportsSumBindingSource1 As System.Windows.Forms.BindingSource
End Class
