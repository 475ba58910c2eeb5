<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UICurrentClearingUpdate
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
        Me.DtBLJobSummaryInitialBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.dsReportsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBLJobSummaryBOEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBLJobSummaryComplianceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBLJobSummaryTerminalBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBLJobSummaryDeliveryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBLJobSummaryTerminalBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtTitleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReports = New FreightUI.dsReports()
        Me.rvwrInitial = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.chkbxAll = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.rbETA = New System.Windows.Forms.RadioButton()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboClient = New Stimulsoft.Controls.StiComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpto = New System.Windows.Forms.DateTimePicker()
        Me.dtpfrom = New System.Windows.Forms.DateTimePicker()
        Me.btnRefresh = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.KryptonPage3 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonPage6 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.rptvwrIDFCCVRINCOMPLETE = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.rptVwrDuty = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.rptVwrCompliance = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage4 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.rptVwrTerminal = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage5 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.rptVwrDelivery = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DtBLJobSummaryBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreightBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtBLJobSummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtBLJobSummaryTerminalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DtBLJobSummaryInitialBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBLJobSummaryBOEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBLJobSummaryComplianceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBLJobSummaryTerminalBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBLJobSummaryDeliveryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBLJobSummaryTerminalBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtTitleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage3.SuspendLayout()
        CType(Me.KryptonPage6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage6.SuspendLayout()
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage1.SuspendLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage2.SuspendLayout()
        CType(Me.KryptonPage4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage4.SuspendLayout()
        CType(Me.KryptonPage5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage5.SuspendLayout()
        CType(Me.DtBLJobSummaryBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBLJobSummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBLJobSummaryTerminalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DtBLJobSummaryInitialBindingSource
        '
        Me.DtBLJobSummaryInitialBindingSource.DataMember = "dtBLJobSummaryInitial"
        Me.DtBLJobSummaryInitialBindingSource.DataSource = Me.dsFreight
        '
        'dsFreight
        '
        Me.dsFreight.DataSetName = "dsFreight"
        Me.dsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtCompanyDetailsBindingSource
        '
        Me.dtCompanyDetailsBindingSource.DataMember = "dtCompanyDetails"
        Me.dtCompanyDetailsBindingSource.DataSource = Me.dsFreight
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
        'dsReportsBindingSource
        '
        Me.dsReportsBindingSource.DataMember = "dsReports"
        '
        'DtBLJobSummaryBOEBindingSource
        '
        Me.DtBLJobSummaryBOEBindingSource.DataMember = "dtBLJobSummaryBOE"
        Me.DtBLJobSummaryBOEBindingSource.DataSource = Me.dsFreight
        '
        'DtBLJobSummaryComplianceBindingSource
        '
        Me.DtBLJobSummaryComplianceBindingSource.DataMember = "dtBLJobSummaryCompliance"
        Me.DtBLJobSummaryComplianceBindingSource.DataSource = Me.dsFreight
        '
        'DtBLJobSummaryTerminalBindingSource2
        '
        Me.DtBLJobSummaryTerminalBindingSource2.DataMember = "dtBLJobSummaryTerminal"
        Me.DtBLJobSummaryTerminalBindingSource2.DataSource = Me.dsFreight
        '
        'DtBLJobSummaryDeliveryBindingSource
        '
        Me.DtBLJobSummaryDeliveryBindingSource.DataMember = "dtBLJobSummaryDelivery"
        Me.DtBLJobSummaryDeliveryBindingSource.DataSource = Me.dsFreight
        '
        'DtBLJobSummaryTerminalBindingSource1
        '
        Me.DtBLJobSummaryTerminalBindingSource1.DataMember = "dtBLJobSummaryTerminal"
        Me.DtBLJobSummaryTerminalBindingSource1.DataSource = Me.dsFreight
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
        'rvwrInitial
        '
        Me.rvwrInitial.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsFreight_dtBLJobSummaryInitial"
        ReportDataSource1.Value = Me.DtBLJobSummaryInitialBindingSource
        ReportDataSource2.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource2.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource3.Name = "dsInvoice_dtDates"
        ReportDataSource3.Value = Me.dtDatesBindingSource
        ReportDataSource4.Name = "dsTitle"
        ReportDataSource4.Value = Me.dsReportsBindingSource
        Me.rvwrInitial.LocalReport.DataSources.Add(ReportDataSource1)
        Me.rvwrInitial.LocalReport.DataSources.Add(ReportDataSource2)
        Me.rvwrInitial.LocalReport.DataSources.Add(ReportDataSource3)
        Me.rvwrInitial.LocalReport.DataSources.Add(ReportDataSource4)
        Me.rvwrInitial.LocalReport.ReportEmbeddedResource = "FreightUI.rptClearingUpdate.rdlc"
        Me.rvwrInitial.Location = New System.Drawing.Point(0, 0)
        Me.rvwrInitial.Name = "rvwrInitial"
        Me.rvwrInitial.Size = New System.Drawing.Size(1001, 357)
        Me.rvwrInitial.TabIndex = 0
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel1.Controls.Add(Me.chkbxAll)
        Me.KryptonPanel1.Controls.Add(Me.rbETA)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Controls.Add(Me.cboClient)
        Me.KryptonPanel1.Controls.Add(Me.Label6)
        Me.KryptonPanel1.Controls.Add(Me.cboDate)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel1.Controls.Add(Me.dtpto)
        Me.KryptonPanel1.Controls.Add(Me.dtpfrom)
        Me.KryptonPanel1.Controls.Add(Me.btnRefresh)
        Me.KryptonPanel1.Location = New System.Drawing.Point(-1, -1)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.KryptonPanel1.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(1004, 62)
        Me.KryptonPanel1.TabIndex = 2
        '
        'chkbxAll
        '
        Me.chkbxAll.Checked = True
        Me.chkbxAll.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbxAll.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxAll.Location = New System.Drawing.Point(665, 36)
        Me.chkbxAll.Name = "chkbxAll"
        Me.chkbxAll.Size = New System.Drawing.Size(103, 20)
        Me.chkbxAll.TabIndex = 22
        Me.chkbxAll.Text = "All Consignees"
        Me.chkbxAll.Values.Text = "All Consignees"
        '
        'rbETA
        '
        Me.rbETA.AutoSize = True
        Me.rbETA.BackColor = System.Drawing.Color.Transparent
        Me.rbETA.Checked = True
        Me.rbETA.Location = New System.Drawing.Point(3, 7)
        Me.rbETA.Name = "rbETA"
        Me.rbETA.Size = New System.Drawing.Size(109, 17)
        Me.rbETA.TabIndex = 21
        Me.rbETA.TabStop = True
        Me.rbETA.Text = "UPDATED DATE"
        Me.rbETA.UseVisualStyleBackColor = False
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(578, 5)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(80, 20)
        Me.KryptonLabel1.TabIndex = 20
        Me.KryptonLabel1.Values.Text = "Select Client:"
        '
        'cboClient
        '
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(664, 5)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(328, 21)
        Me.cboClient.TabIndex = 17
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(116, 8)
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
        Me.cboDate.Location = New System.Drawing.Point(165, 7)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(217, 21)
        Me.cboDate.TabIndex = 14
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(299, 39)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel3.TabIndex = 13
        Me.KryptonLabel3.Values.Text = "End Date"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(87, 37)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel2.TabIndex = 12
        Me.KryptonLabel2.Values.Text = "Start Date"
        '
        'dtpto
        '
        Me.dtpto.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpto.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpto.Location = New System.Drawing.Point(362, 39)
        Me.dtpto.Name = "dtpto"
        Me.dtpto.Size = New System.Drawing.Size(130, 20)
        Me.dtpto.TabIndex = 10
        '
        'dtpfrom
        '
        Me.dtpfrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpfrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpfrom.Location = New System.Drawing.Point(155, 38)
        Me.dtpfrom.Name = "dtpfrom"
        Me.dtpfrom.Size = New System.Drawing.Size(138, 20)
        Me.dtpfrom.TabIndex = 11
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(390, 5)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(102, 26)
        Me.btnRefresh.TabIndex = 1
        Me.btnRefresh.Values.Text = "&Search Date"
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
        Me.KryptonNavigator1.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.KryptonNavigator1.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.KryptonNavigator1.Group.GroupBorderStyle = CType(9, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonNavigator1.Location = New System.Drawing.Point(2, 63)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.NavigatorMode = CType(5, ComponentFactory.Krypton.Navigator.NavigatorMode)
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage3, Me.KryptonPage6, Me.KryptonPage1, Me.KryptonPage2, Me.KryptonPage4, Me.KryptonPage5})
        Me.KryptonNavigator1.SelectedIndex = 4
        Me.KryptonNavigator1.Size = New System.Drawing.Size(1001, 387)
        Me.KryptonNavigator1.TabIndex = 4
        Me.KryptonNavigator1.Text = "KryptonNavigator1"
        '
        'KryptonPage3
        '
        Me.KryptonPage3.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage3.Controls.Add(Me.rvwrInitial)
        Me.KryptonPage3.Flags = 65534
        Me.KryptonPage3.LastVisibleSet = True
        Me.KryptonPage3.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage3.Name = "KryptonPage3"
        Me.KryptonPage3.Size = New System.Drawing.Size(1001, 357)
        Me.KryptonPage3.Text = "INITIAL PROCESSES / PENDING"
        Me.KryptonPage3.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage3.UniqueName = "FBD6AD8AE8B64F1FE1AD31EB00CB5A9F"
        '
        'KryptonPage6
        '
        Me.KryptonPage6.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage6.Controls.Add(Me.rptvwrIDFCCVRINCOMPLETE)
        Me.KryptonPage6.Flags = 65534
        Me.KryptonPage6.LastVisibleSet = True
        Me.KryptonPage6.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage6.Name = "KryptonPage6"
        Me.KryptonPage6.Size = New System.Drawing.Size(1001, 357)
        Me.KryptonPage6.Text = "IDF/CCVR / INCOMPLETE"
        Me.KryptonPage6.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage6.UniqueName = "70610AF0509E4A023B82556CCA213342"
        '
        'rptvwrIDFCCVRINCOMPLETE
        '
        Me.rptvwrIDFCCVRINCOMPLETE.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource5.Name = "dsFreight_dtBLJobSummaryInitial"
        ReportDataSource5.Value = Me.DtBLJobSummaryInitialBindingSource
        ReportDataSource6.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource6.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource7.Name = "dsInvoice_dtDates"
        ReportDataSource7.Value = Me.dtDatesBindingSource
        ReportDataSource8.Name = "dsTitle"
        ReportDataSource8.Value = Me.dsReportsBindingSource
        Me.rptvwrIDFCCVRINCOMPLETE.LocalReport.DataSources.Add(ReportDataSource5)
        Me.rptvwrIDFCCVRINCOMPLETE.LocalReport.DataSources.Add(ReportDataSource6)
        Me.rptvwrIDFCCVRINCOMPLETE.LocalReport.DataSources.Add(ReportDataSource7)
        Me.rptvwrIDFCCVRINCOMPLETE.LocalReport.DataSources.Add(ReportDataSource8)
        Me.rptvwrIDFCCVRINCOMPLETE.LocalReport.ReportEmbeddedResource = "FreightUI.rptIDFCCVRUpdate.rdlc"
        Me.rptvwrIDFCCVRINCOMPLETE.Location = New System.Drawing.Point(0, 0)
        Me.rptvwrIDFCCVRINCOMPLETE.Name = "rptvwrIDFCCVRINCOMPLETE"
        Me.rptvwrIDFCCVRINCOMPLETE.Size = New System.Drawing.Size(1001, 357)
        Me.rptvwrIDFCCVRINCOMPLETE.TabIndex = 0
        '
        'KryptonPage1
        '
        Me.KryptonPage1.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage1.Controls.Add(Me.rptVwrDuty)
        Me.KryptonPage1.Flags = 65534
        Me.KryptonPage1.LastVisibleSet = True
        Me.KryptonPage1.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage1.Name = "KryptonPage1"
        Me.KryptonPage1.Size = New System.Drawing.Size(1001, 357)
        Me.KryptonPage1.Text = "DUTY ADVICE && DUTY PAYMENT"
        Me.KryptonPage1.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage1.UniqueName = "BEAE07AFB05F4081FDBB86523081FE0B"
        '
        'rptVwrDuty
        '
        Me.rptVwrDuty.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource9.Name = "dsFreight_dtBLJobSummaryDuty"
        ReportDataSource9.Value = Me.DtBLJobSummaryBOEBindingSource
        ReportDataSource10.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource10.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource11.Name = "dsInvoice_dtDates"
        ReportDataSource11.Value = Me.dtDatesBindingSource
        ReportDataSource12.Name = "dsTitle"
        ReportDataSource12.Value = Me.dsReportsBindingSource
        Me.rptVwrDuty.LocalReport.DataSources.Add(ReportDataSource9)
        Me.rptVwrDuty.LocalReport.DataSources.Add(ReportDataSource10)
        Me.rptVwrDuty.LocalReport.DataSources.Add(ReportDataSource11)
        Me.rptVwrDuty.LocalReport.DataSources.Add(ReportDataSource12)
        Me.rptVwrDuty.LocalReport.ReportEmbeddedResource = "FreightUI.rptClearingUpdateDuty.rdlc"
        Me.rptVwrDuty.Location = New System.Drawing.Point(0, 0)
        Me.rptVwrDuty.Name = "rptVwrDuty"
        Me.rptVwrDuty.Size = New System.Drawing.Size(1001, 357)
        Me.rptVwrDuty.TabIndex = 0
        '
        'KryptonPage2
        '
        Me.KryptonPage2.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage2.Controls.Add(Me.rptVwrCompliance)
        Me.KryptonPage2.Flags = 65534
        Me.KryptonPage2.LastVisibleSet = True
        Me.KryptonPage2.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage2.Name = "KryptonPage2"
        Me.KryptonPage2.Size = New System.Drawing.Size(1001, 357)
        Me.KryptonPage2.Text = "DOC VERIFICATION / COMPLIANCE"
        Me.KryptonPage2.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage2.UniqueName = "E6FC28A5268641DB3EAC56472A072255"
        '
        'rptVwrCompliance
        '
        Me.rptVwrCompliance.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource13.Name = "dsFreight_dtBLJobSummaryCompliance"
        ReportDataSource13.Value = Me.DtBLJobSummaryComplianceBindingSource
        ReportDataSource14.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource14.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource15.Name = "dsInvoice_dtDates"
        ReportDataSource15.Value = Me.dtDatesBindingSource
        ReportDataSource16.Name = "dsTitle"
        ReportDataSource16.Value = Me.dsReportsBindingSource
        Me.rptVwrCompliance.LocalReport.DataSources.Add(ReportDataSource13)
        Me.rptVwrCompliance.LocalReport.DataSources.Add(ReportDataSource14)
        Me.rptVwrCompliance.LocalReport.DataSources.Add(ReportDataSource15)
        Me.rptVwrCompliance.LocalReport.DataSources.Add(ReportDataSource16)
        Me.rptVwrCompliance.LocalReport.ReportEmbeddedResource = "FreightUI.rptClearingUpdateCompliance.rdlc"
        Me.rptVwrCompliance.Location = New System.Drawing.Point(0, 0)
        Me.rptVwrCompliance.Name = "rptVwrCompliance"
        Me.rptVwrCompliance.Size = New System.Drawing.Size(1001, 357)
        Me.rptVwrCompliance.TabIndex = 0
        '
        'KryptonPage4
        '
        Me.KryptonPage4.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage4.Controls.Add(Me.rptVwrTerminal)
        Me.KryptonPage4.Flags = 65534
        Me.KryptonPage4.LastVisibleSet = True
        Me.KryptonPage4.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage4.Name = "KryptonPage4"
        Me.KryptonPage4.Size = New System.Drawing.Size(1001, 357)
        Me.KryptonPage4.Text = "UNDER PROCESSING"
        Me.KryptonPage4.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage4.UniqueName = "B4CA3E6855B94C16709DBDC7713277D5"
        '
        'rptVwrTerminal
        '
        Me.rptVwrTerminal.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource17.Name = "dsFreight_dtBLJobSummaryTerminal"
        ReportDataSource17.Value = Me.DtBLJobSummaryTerminalBindingSource2
        ReportDataSource18.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource18.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource19.Name = "dsInvoice_dtDates"
        ReportDataSource19.Value = Me.dtDatesBindingSource
        ReportDataSource20.Name = "dsTitle"
        ReportDataSource20.Value = Me.dsReportsBindingSource
        Me.rptVwrTerminal.LocalReport.DataSources.Add(ReportDataSource17)
        Me.rptVwrTerminal.LocalReport.DataSources.Add(ReportDataSource18)
        Me.rptVwrTerminal.LocalReport.DataSources.Add(ReportDataSource19)
        Me.rptVwrTerminal.LocalReport.DataSources.Add(ReportDataSource20)
        Me.rptVwrTerminal.LocalReport.ReportEmbeddedResource = "FreightUI.rptClearingUpdateTerminal.rdlc"
        Me.rptVwrTerminal.Location = New System.Drawing.Point(0, 0)
        Me.rptVwrTerminal.Name = "rptVwrTerminal"
        Me.rptVwrTerminal.Size = New System.Drawing.Size(1001, 357)
        Me.rptVwrTerminal.TabIndex = 0
        '
        'KryptonPage5
        '
        Me.KryptonPage5.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage5.Controls.Add(Me.rptVwrDelivery)
        Me.KryptonPage5.Flags = 65534
        Me.KryptonPage5.LastVisibleSet = True
        Me.KryptonPage5.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage5.Name = "KryptonPage5"
        Me.KryptonPage5.Size = New System.Drawing.Size(1001, 357)
        Me.KryptonPage5.Text = "DELIVERIES FOR PERIOD"
        Me.KryptonPage5.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage5.UniqueName = "6931F3BDE6F640410E8F1E7A3F41F700"
        '
        'rptVwrDelivery
        '
        Me.rptVwrDelivery.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource21.Name = "dsFreight_dtBLJobSummaryDelivery"
        ReportDataSource21.Value = Me.DtBLJobSummaryDeliveryBindingSource
        ReportDataSource22.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource22.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource23.Name = "dsInvoice_dtDates"
        ReportDataSource23.Value = Me.dtDatesBindingSource
        ReportDataSource24.Name = "dsTitle"
        ReportDataSource24.Value = Me.dsReportsBindingSource
        Me.rptVwrDelivery.LocalReport.DataSources.Add(ReportDataSource21)
        Me.rptVwrDelivery.LocalReport.DataSources.Add(ReportDataSource22)
        Me.rptVwrDelivery.LocalReport.DataSources.Add(ReportDataSource23)
        Me.rptVwrDelivery.LocalReport.DataSources.Add(ReportDataSource24)
        Me.rptVwrDelivery.LocalReport.ReportEmbeddedResource = "FreightUI.rptClearingUpdateDelivery.rdlc"
        Me.rptVwrDelivery.Location = New System.Drawing.Point(0, 0)
        Me.rptVwrDelivery.Name = "rptVwrDelivery"
        Me.rptVwrDelivery.Size = New System.Drawing.Size(1001, 357)
        Me.rptVwrDelivery.TabIndex = 0
        '
        'DtBLJobSummaryBindingSource1
        '
        Me.DtBLJobSummaryBindingSource1.DataMember = "dtBLJobSummary"
        Me.DtBLJobSummaryBindingSource1.DataSource = Me.dsFreight
        '
        'dsFreightBindingSource
        '
        Me.dsFreightBindingSource.DataMember = "dtBLJobSummary"
        Me.dsFreightBindingSource.DataSource = GetType(FreightUI.dsFreight)
        '
        'dtBLJobSummaryBindingSource
        '
        Me.dtBLJobSummaryBindingSource.DataMember = "dtBLJobSummary"
        Me.dtBLJobSummaryBindingSource.DataSource = Me.dsFreight
        '
        'dtBLJobSummaryTerminalBindingSource
        '
        Me.dtBLJobSummaryTerminalBindingSource.DataMember = "dtBLJobSummaryTerminal"
        Me.dtBLJobSummaryTerminalBindingSource.DataSource = Me.dsFreight
        '
        'UICurrentClearingUpdate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1003, 450)
        Me.Controls.Add(Me.KryptonNavigator1)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Name = "UICurrentClearingUpdate"
        Me.Text = "Current Updates"
        CType(Me.DtBLJobSummaryInitialBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBLJobSummaryBOEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBLJobSummaryComplianceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBLJobSummaryTerminalBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBLJobSummaryDeliveryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBLJobSummaryTerminalBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtTitleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage3.ResumeLayout(False)
        CType(Me.KryptonPage6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage6.ResumeLayout(False)
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage2.ResumeLayout(False)
        CType(Me.KryptonPage4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage4.ResumeLayout(False)
        CType(Me.KryptonPage5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage5.ResumeLayout(False)
        CType(Me.DtBLJobSummaryBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBLJobSummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBLJobSummaryTerminalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rvwrInitial As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnRefresh As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents dtBLJobSummaryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpto As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpfrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsInvoice As FreightUI.dsInvoice
    Friend WithEvents cboClient As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents DtTitleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsReports As FreightUI.dsReports
    Friend WithEvents rbETA As System.Windows.Forms.RadioButton
    Friend WithEvents dsFreightBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsReportsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtBLJobSummaryBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents KryptonNavigator1 As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents KryptonPage3 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonPage4 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonPage1 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents rptVwrDuty As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents KryptonPage2 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents rptVwrCompliance As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DtBLJobSummaryInitialBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtBLJobSummaryBOEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtBLJobSummaryComplianceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents rptVwrTerminal As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtBLJobSummaryTerminalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtBLJobSummaryTerminalBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents KryptonPage5 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents rptVwrDelivery As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DtBLJobSummaryDeliveryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents chkbxAll As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonPage6 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents rptvwrIDFCCVRINCOMPLETE As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DtBLJobSummaryTerminalBindingSource2 As System.Windows.Forms.BindingSource
End Class
