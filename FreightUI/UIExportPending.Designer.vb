<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIExportPending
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
        Me.DtPendingExportBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsNorrarix = New FreightUI.dsNorrarix()
        Me.DtDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsInvoice = New FreightUI.dsInvoice()
        Me.DtTitleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReports = New FreightUI.dsReports()
        Me.DtPendingExportSummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtPendingExportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtExportShippedBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtShippedSummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtExportByLogDateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtExportLogDateSummaryBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtExportLogDateSummaryClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpto = New System.Windows.Forms.DateTimePicker()
        Me.dtpfrom = New System.Windows.Forms.DateTimePicker()
        Me.btnRefresh = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.cboClients = New Stimulsoft.Controls.StiComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage3 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DtExportLogDateSummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtExportSummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtExportShippedBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtConsoReportsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtPickUpBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtFreeHandBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtExportSummaryBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DtPendingExportBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsNorrarix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtTitleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtPendingExportSummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtPendingExportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtExportShippedBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtShippedSummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtExportByLogDateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtExportLogDateSummaryBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtExportLogDateSummaryClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.DtExportLogDateSummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtExportSummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtExportShippedBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtConsoReportsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtPickUpBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtFreeHandBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtExportSummaryBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DtPendingExportBindingSource1
        '
        Me.DtPendingExportBindingSource1.DataMember = "dtPendingExport"
        Me.DtPendingExportBindingSource1.DataSource = Me.dsNorrarix
        '
        'dsNorrarix
        '
        Me.dsNorrarix.DataSetName = "dsNorrarix"
        Me.dsNorrarix.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'DtPendingExportSummaryBindingSource
        '
        Me.DtPendingExportSummaryBindingSource.DataMember = "dtPendingExportSummary"
        Me.DtPendingExportSummaryBindingSource.DataSource = Me.dsNorrarix
        '
        'dtPendingExportBindingSource
        '
        Me.dtPendingExportBindingSource.DataMember = "dtPendingExport"
        Me.dtPendingExportBindingSource.DataSource = Me.dsNorrarix
        '
        'DtExportShippedBindingSource1
        '
        Me.DtExportShippedBindingSource1.DataMember = "dtExportShipped"
        Me.DtExportShippedBindingSource1.DataSource = Me.dsNorrarix
        '
        'DtShippedSummaryBindingSource
        '
        Me.DtShippedSummaryBindingSource.DataMember = "dtShippedSummary"
        Me.DtShippedSummaryBindingSource.DataSource = Me.dsNorrarix
        '
        'DtExportByLogDateBindingSource
        '
        Me.DtExportByLogDateBindingSource.DataMember = "dtExportByLogDate"
        Me.DtExportByLogDateBindingSource.DataSource = Me.dsNorrarix
        '
        'DtExportLogDateSummaryBindingSource1
        '
        Me.DtExportLogDateSummaryBindingSource1.DataMember = "dtExportLogDateSummary"
        Me.DtExportLogDateSummaryBindingSource1.DataSource = Me.dsNorrarix
        '
        'DtExportLogDateSummaryClientBindingSource
        '
        Me.DtExportLogDateSummaryClientBindingSource.DataMember = "dtExportLogDateSummaryClient"
        Me.DtExportLogDateSummaryClientBindingSource.DataSource = Me.dsNorrarix
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(10, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 15)
        Me.Label6.TabIndex = 188
        Me.Label6.Text = "Dates:"
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This Week", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(59, 9)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(206, 21)
        Me.cboDate.TabIndex = 187
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(670, 5)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel3.TabIndex = 186
        Me.KryptonLabel3.Values.Text = "End Date"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(473, 3)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel2.TabIndex = 185
        Me.KryptonLabel2.Values.Text = "Start Date"
        '
        'dtpto
        '
        Me.dtpto.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpto.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpto.Location = New System.Drawing.Point(733, 5)
        Me.dtpto.Name = "dtpto"
        Me.dtpto.Size = New System.Drawing.Size(130, 20)
        Me.dtpto.TabIndex = 183
        '
        'dtpfrom
        '
        Me.dtpfrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpfrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpfrom.Location = New System.Drawing.Point(541, 4)
        Me.dtpfrom.Name = "dtpfrom"
        Me.dtpfrom.Size = New System.Drawing.Size(128, 20)
        Me.dtpfrom.TabIndex = 184
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(271, 8)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(176, 26)
        Me.btnRefresh.TabIndex = 182
        Me.btnRefresh.Values.Text = "&Search Date Recvd / Shipped"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel1.Controls.Add(Me.LinkLabel1)
        Me.KryptonPanel1.Controls.Add(Me.cboClients)
        Me.KryptonPanel1.Controls.Add(Me.Label9)
        Me.KryptonPanel1.Controls.Add(Me.cboDate)
        Me.KryptonPanel1.Controls.Add(Me.Label6)
        Me.KryptonPanel1.Controls.Add(Me.btnRefresh)
        Me.KryptonPanel1.Controls.Add(Me.dtpfrom)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel1.Controls.Add(Me.dtpto)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel1.Location = New System.Drawing.Point(1, 1)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.KryptonPanel1.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(1072, 41)
        Me.KryptonPanel1.TabIndex = 189
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Location = New System.Drawing.Point(538, 27)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(113, 13)
        Me.LinkLabel1.TabIndex = 191
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "All Pending Containers"
        '
        'cboClients
        '
        Me.cboClients.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboClients.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClients.FormattingEnabled = True
        Me.cboClients.Location = New System.Drawing.Point(869, 16)
        Me.cboClients.Name = "cboClients"
        Me.cboClients.Size = New System.Drawing.Size(191, 21)
        Me.cboClients.TabIndex = 189
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(866, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(42, 14)
        Me.Label9.TabIndex = 190
        Me.Label9.Text = "Clients:"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dtPendingExport"
        ReportDataSource1.Value = Me.DtPendingExportBindingSource1
        ReportDataSource2.Name = "dsInvoice_dtDates"
        ReportDataSource2.Value = Me.DtDatesBindingSource
        ReportDataSource3.Name = "dsReports_dtTitle"
        ReportDataSource3.Value = Me.DtTitleBindingSource
        ReportDataSource4.Name = "dtExportSummary"
        ReportDataSource4.Value = Me.DtPendingExportSummaryBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptExportPending.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1063, 479)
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
        Me.KryptonNavigator1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonNavigator1.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.KryptonNavigator1.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.KryptonNavigator1.Location = New System.Drawing.Point(0, 40)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage1, Me.KryptonPage2, Me.KryptonPage3})
        Me.KryptonNavigator1.SelectedIndex = 2
        Me.KryptonNavigator1.Size = New System.Drawing.Size(1073, 512)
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
        Me.KryptonPage1.Size = New System.Drawing.Size(1071, 485)
        Me.KryptonPage1.Text = "PENDING EXPORT SHIPMENT"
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
        Me.KryptonPage2.Size = New System.Drawing.Size(1071, 485)
        Me.KryptonPage2.Text = "SHIPPED REPORT"
        Me.KryptonPage2.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage2.UniqueName = "0A0C1396AA3D4FBB8999C96F9B7E571A"
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource5.Name = "dtPendingExport"
        ReportDataSource5.Value = Me.dtPendingExportBindingSource
        ReportDataSource6.Name = "dsInvoice_dtDates"
        ReportDataSource6.Value = Me.DtDatesBindingSource
        ReportDataSource7.Name = "dsReports_dtTitle"
        ReportDataSource7.Value = Me.DtTitleBindingSource
        ReportDataSource8.Name = "dtExportShipped"
        ReportDataSource8.Value = Me.DtExportShippedBindingSource1
        ReportDataSource9.Name = "dsShippedSummary"
        ReportDataSource9.Value = Me.DtShippedSummaryBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "FreightUI.rptExportShipped.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(0, 3)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(1067, 480)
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
        Me.KryptonPage3.Size = New System.Drawing.Size(1071, 485)
        Me.KryptonPage3.Text = "SHIMENT BY DATE RECEIVED"
        Me.KryptonPage3.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage3.UniqueName = "E2BE0E90951A41BB6A97FD632C5A369D"
        '
        'ReportViewer3
        '
        Me.ReportViewer3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource10.Name = "dsInvoice_dtDates"
        ReportDataSource10.Value = Me.DtDatesBindingSource
        ReportDataSource11.Name = "dsReports_dtTitle"
        ReportDataSource11.Value = Me.DtTitleBindingSource
        ReportDataSource12.Name = "dtExportByLogDate"
        ReportDataSource12.Value = Me.DtExportByLogDateBindingSource
        ReportDataSource13.Name = "dtExportLogDateSummary"
        ReportDataSource13.Value = Me.DtExportLogDateSummaryBindingSource1
        ReportDataSource14.Name = "dtExportLogDateSummaryClient"
        ReportDataSource14.Value = Me.DtExportLogDateSummaryClientBindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource11)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource12)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource13)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource14)
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "FreightUI.rptExportPendingShipped.rdlc"
        Me.ReportViewer3.Location = New System.Drawing.Point(0, 3)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.Size = New System.Drawing.Size(1071, 521)
        Me.ReportViewer3.TabIndex = 0
        '
        'DtExportLogDateSummaryBindingSource
        '
        Me.DtExportLogDateSummaryBindingSource.DataMember = "dtExportLogDateSummary"
        Me.DtExportLogDateSummaryBindingSource.DataSource = Me.dsNorrarix
        '
        'DtExportSummaryBindingSource
        '
        Me.DtExportSummaryBindingSource.DataMember = "dtExportSummary"
        Me.DtExportSummaryBindingSource.DataSource = Me.dsNorrarix
        '
        'dtExportShippedBindingSource
        '
        Me.dtExportShippedBindingSource.DataMember = "dtExportShipped"
        Me.dtExportShippedBindingSource.DataSource = Me.dsNorrarix
        '
        'DtConsoReportsBindingSource
        '
        Me.DtConsoReportsBindingSource.DataMember = "dtConsoReports"
        Me.DtConsoReportsBindingSource.DataSource = Me.dsNorrarix
        '
        'DtPickUpBindingSource
        '
        Me.DtPickUpBindingSource.DataMember = "dtPickUp"
        Me.DtPickUpBindingSource.DataSource = Me.dsNorrarix
        '
        'dtFreeHandBindingSource
        '
        Me.dtFreeHandBindingSource.DataMember = "dtFreeHand"
        Me.dtFreeHandBindingSource.DataSource = Me.dsNorrarix
        '
        'DtExportSummaryBindingSource1
        '
        Me.DtExportSummaryBindingSource1.DataMember = "dtExportSummary"
        Me.DtExportSummaryBindingSource1.DataSource = Me.dsNorrarix
        '
        'UIExportPending
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1073, 551)
        Me.Controls.Add(Me.KryptonNavigator1)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Name = "UIExportPending"
        Me.Text = "Export Container Pending / Shipped"
        CType(Me.DtPendingExportBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsNorrarix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtTitleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtPendingExportSummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtPendingExportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtExportShippedBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtShippedSummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtExportByLogDateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtExportLogDateSummaryBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtExportLogDateSummaryClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.DtExportLogDateSummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtExportSummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtExportShippedBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtConsoReportsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtPickUpBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtFreeHandBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtExportSummaryBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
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
    Friend WithEvents dtPendingExportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtPendingExportBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents dtExportShippedBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtExportShippedBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtPendingExportSummaryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtShippedSummaryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtExportByLogDateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtExportSummaryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents cboClients As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents DtExportLogDateSummaryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtExportSummaryBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtExportLogDateSummaryBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtExportLogDateSummaryClientBindingSource As System.Windows.Forms.BindingSource
End Class
