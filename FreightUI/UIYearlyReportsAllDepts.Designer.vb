<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIYearlyReportsAllDepts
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
        Me.dtDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.DtClearedByDeptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsManagement = New FreightUI.dsManagement()
        Me.dtImportYearlyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtTitleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsReports = New FreightUI.dsReports()
        Me.DtClearedByClient1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtDeptByYearTotalBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtImportYearlyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.rbDateReceived = New System.Windows.Forms.RadioButton()
        Me.rbDateCleared = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpCToDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpCFromDate = New System.Windows.Forms.DateTimePicker()
        Me.btnReport = New System.Windows.Forms.Button()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsDashBoard = New FreightUI.dsDashBoard()
        Me.dtOperationStaffBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtShiplineStaffBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCCVRToClearedBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtClearedByClientTotalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtClearedByQuarterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtClearedByClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtClearedByClient6BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtClearedByMonthBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonPage3 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.btnImportExport = New System.Windows.Forms.Button()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.btnMarket = New System.Windows.Forms.Button()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dtDeptByYearTotalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtClearedByDeptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsManagement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtImportYearlyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTitleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtClearedByClient1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtDeptByYearTotalBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtImportYearlyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.dsDashBoard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtOperationStaffBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtShiplineStaffBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCCVRToClearedBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtClearedByClientTotalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtClearedByQuarterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtClearedByClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtClearedByClient6BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtClearedByMonthBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage1.SuspendLayout()
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage3.SuspendLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage2.SuspendLayout()
        CType(Me.dtDeptByYearTotalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'DtClearedByDeptBindingSource
        '
        Me.DtClearedByDeptBindingSource.DataMember = "dtClearedByDept"
        Me.DtClearedByDeptBindingSource.DataSource = Me.dsManagement
        '
        'dsManagement
        '
        Me.dsManagement.DataSetName = "dsManagement"
        Me.dsManagement.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtImportYearlyBindingSource
        '
        Me.dtImportYearlyBindingSource.DataMember = "dtImportYearly"
        Me.dtImportYearlyBindingSource.DataSource = Me.dsManagement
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
        'DtClearedByClient1BindingSource
        '
        Me.DtClearedByClient1BindingSource.DataMember = "dtClearedByClient1"
        Me.DtClearedByClient1BindingSource.DataSource = Me.dsManagement
        '
        'DtDeptByYearTotalBindingSource1
        '
        Me.DtDeptByYearTotalBindingSource1.DataMember = "dtDeptByYearTotal"
        Me.DtDeptByYearTotalBindingSource1.DataSource = Me.dsManagement
        '
        'DtImportYearlyBindingSource1
        '
        Me.DtImportYearlyBindingSource1.DataMember = "dtImportYearly"
        Me.DtImportYearlyBindingSource1.DataSource = Me.dsManagement
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.rbDateReceived)
        Me.KryptonPanel2.Controls.Add(Me.rbDateCleared)
        Me.KryptonPanel2.Controls.Add(Me.Label1)
        Me.KryptonPanel2.Controls.Add(Me.Label2)
        Me.KryptonPanel2.Controls.Add(Me.dtpCToDate)
        Me.KryptonPanel2.Controls.Add(Me.dtpCFromDate)
        Me.KryptonPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel2.Size = New System.Drawing.Size(1010, 45)
        Me.KryptonPanel2.TabIndex = 8
        '
        'rbDateReceived
        '
        Me.rbDateReceived.AutoSize = True
        Me.rbDateReceived.BackColor = System.Drawing.Color.Transparent
        Me.rbDateReceived.Location = New System.Drawing.Point(139, 12)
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
        Me.rbDateCleared.Checked = True
        Me.rbDateCleared.Location = New System.Drawing.Point(12, 12)
        Me.rbDateCleared.Name = "rbDateCleared"
        Me.rbDateCleared.Size = New System.Drawing.Size(102, 17)
        Me.rbDateCleared.TabIndex = 83
        Me.rbDateCleared.TabStop = True
        Me.rbDateCleared.Text = "By Date Cleared"
        Me.rbDateCleared.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(295, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 16)
        Me.Label1.TabIndex = 77
        Me.Label1.Text = "From:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(460, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 16)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "To:"
        '
        'dtpCToDate
        '
        Me.dtpCToDate.CustomFormat = "yyyy"
        Me.dtpCToDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCToDate.Location = New System.Drawing.Point(494, 12)
        Me.dtpCToDate.Name = "dtpCToDate"
        Me.dtpCToDate.ShowUpDown = True
        Me.dtpCToDate.Size = New System.Drawing.Size(58, 20)
        Me.dtpCToDate.TabIndex = 70
        '
        'dtpCFromDate
        '
        Me.dtpCFromDate.CustomFormat = "yyyy"
        Me.dtpCFromDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCFromDate.Location = New System.Drawing.Point(343, 10)
        Me.dtpCFromDate.Name = "dtpCFromDate"
        Me.dtpCFromDate.ShowUpDown = True
        Me.dtpCFromDate.Size = New System.Drawing.Size(58, 20)
        Me.dtpCFromDate.TabIndex = 69
        '
        'btnReport
        '
        Me.btnReport.Location = New System.Drawing.Point(651, 3)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(147, 27)
        Me.btnReport.TabIndex = 80
        Me.btnReport.Text = "Report"
        Me.btnReport.UseVisualStyleBackColor = True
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
        ReportDataSource3.Name = "dtClearedByDept"
        ReportDataSource3.Value = Me.DtClearedByDeptBindingSource
        ReportDataSource4.Name = "dtImportYearly"
        ReportDataSource4.Value = Me.dtImportYearlyBindingSource
        ReportDataSource5.Name = "dtTitle"
        ReportDataSource5.Value = Me.dtTitleBindingSource
        ReportDataSource6.Name = "dtClient"
        ReportDataSource6.Value = Me.DtClearedByClient1BindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "FreightUI.rptImportYearlyContainers.rdlc"
        Me.ReportViewer3.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.Size = New System.Drawing.Size(1008, 416)
        Me.ReportViewer3.TabIndex = 9
        '
        'dsDashBoard
        '
        Me.dsDashBoard.DataSetName = "dsDashBoard"
        Me.dsDashBoard.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtOperationStaffBindingSource
        '
        Me.dtOperationStaffBindingSource.DataMember = "dtOperationStaff"
        Me.dtOperationStaffBindingSource.DataSource = Me.dsDashBoard
        '
        'dtShiplineStaffBindingSource
        '
        Me.dtShiplineStaffBindingSource.DataMember = "dtShiplineStaff"
        Me.dtShiplineStaffBindingSource.DataSource = Me.dsDashBoard
        '
        'dtCCVRToClearedBindingSource
        '
        Me.dtCCVRToClearedBindingSource.DataMember = "dtCCVRToCleared"
        Me.dtCCVRToClearedBindingSource.DataSource = Me.dsDashBoard
        '
        'DtClearedByClientTotalBindingSource
        '
        Me.DtClearedByClientTotalBindingSource.DataMember = "dtClearedByClientTotal"
        Me.DtClearedByClientTotalBindingSource.DataSource = Me.dsManagement
        '
        'DtClearedByQuarterBindingSource
        '
        Me.DtClearedByQuarterBindingSource.DataMember = "dtClearedByQuarter"
        Me.DtClearedByQuarterBindingSource.DataSource = Me.dsManagement
        '
        'dtClearedByClientBindingSource
        '
        Me.dtClearedByClientBindingSource.DataMember = "dtClearedByClient"
        Me.dtClearedByClientBindingSource.DataSource = Me.dsManagement
        '
        'DtClearedByClient6BindingSource
        '
        Me.DtClearedByClient6BindingSource.DataMember = "dtClearedByClient6"
        Me.DtClearedByClient6BindingSource.DataSource = Me.dsManagement
        '
        'DtClearedByMonthBindingSource
        '
        Me.DtClearedByMonthBindingSource.DataMember = "dtClearedByMonth"
        Me.DtClearedByMonthBindingSource.DataSource = Me.dsManagement
        '
        'KryptonNavigator1
        '
        Me.KryptonNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonNavigator1.Location = New System.Drawing.Point(0, 45)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage1, Me.KryptonPage3, Me.KryptonPage2})
        Me.KryptonNavigator1.SelectedIndex = 0
        Me.KryptonNavigator1.Size = New System.Drawing.Size(1010, 443)
        Me.KryptonNavigator1.TabIndex = 10
        Me.KryptonNavigator1.Text = "KryptonNavigator1"
        '
        'KryptonPage1
        '
        Me.KryptonPage1.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage1.Controls.Add(Me.btnReport)
        Me.KryptonPage1.Controls.Add(Me.ReportViewer3)
        Me.KryptonPage1.Flags = 65534
        Me.KryptonPage1.LastVisibleSet = True
        Me.KryptonPage1.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage1.Name = "KryptonPage1"
        Me.KryptonPage1.Size = New System.Drawing.Size(1008, 416)
        Me.KryptonPage1.Text = "SUMMARY - IMPORTS"
        Me.KryptonPage1.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage1.UniqueName = "D97178FE9F584D36679CCDED0D5FF6C1"
        '
        'KryptonPage3
        '
        Me.KryptonPage3.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage3.Controls.Add(Me.btnImportExport)
        Me.KryptonPage3.Controls.Add(Me.ReportViewer2)
        Me.KryptonPage3.Flags = 65534
        Me.KryptonPage3.LastVisibleSet = True
        Me.KryptonPage3.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage3.Name = "KryptonPage3"
        Me.KryptonPage3.Size = New System.Drawing.Size(1008, 416)
        Me.KryptonPage3.Text = "IMPORT && EXPORT DETAILS"
        Me.KryptonPage3.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage3.UniqueName = "13F15C1C11B04F0BAD83EC456232863D"
        '
        'btnImportExport
        '
        Me.btnImportExport.Location = New System.Drawing.Point(651, 3)
        Me.btnImportExport.Name = "btnImportExport"
        Me.btnImportExport.Size = New System.Drawing.Size(147, 27)
        Me.btnImportExport.TabIndex = 81
        Me.btnImportExport.Text = "Report"
        Me.btnImportExport.UseVisualStyleBackColor = True
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource7.Name = "dtDates"
        ReportDataSource7.Value = Me.dtDatesBindingSource
        ReportDataSource8.Name = "dtCompany"
        ReportDataSource8.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource9.Name = "dtClearedByDept"
        ReportDataSource9.Value = Me.DtClearedByDeptBindingSource
        ReportDataSource10.Name = "dtImportYearly"
        ReportDataSource10.Value = Me.DtImportYearlyBindingSource1
        ReportDataSource11.Name = "dtTitle"
        ReportDataSource11.Value = Me.dtTitleBindingSource
        ReportDataSource12.Name = "dtClient"
        ReportDataSource12.Value = Me.DtClearedByClient1BindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource11)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource12)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "FreightUI.rptImportExportYearlyContainers.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(1008, 416)
        Me.ReportViewer2.TabIndex = 11
        '
        'KryptonPage2
        '
        Me.KryptonPage2.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage2.Controls.Add(Me.btnMarket)
        Me.KryptonPage2.Controls.Add(Me.ReportViewer1)
        Me.KryptonPage2.Flags = 65534
        Me.KryptonPage2.LastVisibleSet = True
        Me.KryptonPage2.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage2.Name = "KryptonPage2"
        Me.KryptonPage2.Size = New System.Drawing.Size(1008, 416)
        Me.KryptonPage2.Text = "M A R K E T I N G"
        Me.KryptonPage2.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage2.UniqueName = "C11214E5FE2D4E1C849524AB28227868"
        '
        'btnMarket
        '
        Me.btnMarket.Location = New System.Drawing.Point(651, 1)
        Me.btnMarket.Name = "btnMarket"
        Me.btnMarket.Size = New System.Drawing.Size(147, 27)
        Me.btnMarket.TabIndex = 81
        Me.btnMarket.Text = "Report"
        Me.btnMarket.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource13.Name = "dtDates"
        ReportDataSource13.Value = Me.dtDatesBindingSource
        ReportDataSource14.Name = "dtCompany"
        ReportDataSource14.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource15.Name = "dtClearedByDept"
        ReportDataSource15.Value = Me.DtClearedByDeptBindingSource
        ReportDataSource16.Name = "dtMarketingYearly"
        ReportDataSource16.Value = Me.DtDeptByYearTotalBindingSource1
        ReportDataSource17.Name = "dtTitle"
        ReportDataSource17.Value = Me.dtTitleBindingSource
        ReportDataSource18.Name = "dtClient"
        ReportDataSource18.Value = Me.DtClearedByClient1BindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource13)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource14)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource15)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource16)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource17)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource18)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptMarketingYearlyContainers.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1008, 416)
        Me.ReportViewer1.TabIndex = 10
        '
        'dtDeptByYearTotalBindingSource
        '
        Me.dtDeptByYearTotalBindingSource.DataMember = "dtDeptByYearTotal"
        Me.dtDeptByYearTotalBindingSource.DataSource = Me.dsManagement
        '
        'UIYearlyReportsAllDepts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1010, 488)
        Me.Controls.Add(Me.KryptonNavigator1)
        Me.Controls.Add(Me.KryptonPanel2)
        Me.Name = "UIYearlyReportsAllDepts"
        Me.Text = "Yearly Reports All Departments"
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtClearedByDeptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsManagement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtImportYearlyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTitleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtClearedByClient1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtDeptByYearTotalBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtImportYearlyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.KryptonPanel2.PerformLayout()
        CType(Me.dsDashBoard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtOperationStaffBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtShiplineStaffBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCCVRToClearedBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtClearedByClientTotalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtClearedByQuarterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtClearedByClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtClearedByClient6BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtClearedByMonthBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage3.ResumeLayout(False)
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage2.ResumeLayout(False)
        CType(Me.dtDeptByYearTotalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents rbDateReceived As System.Windows.Forms.RadioButton
    Friend WithEvents rbDateCleared As System.Windows.Forms.RadioButton
    Friend WithEvents btnReport As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpCToDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpCFromDate As System.Windows.Forms.DateTimePicker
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
    Friend WithEvents dtImportYearlyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtTitleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsReports As FreightUI.dsReports
    Friend WithEvents dtOperationStaffBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsDashBoard As FreightUI.dsDashBoard
    Friend WithEvents dtShiplineStaffBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtCCVRToClearedBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtClearedByClient1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KryptonNavigator1 As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents KryptonPage1 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonPage2 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtDeptByYearTotalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtDeptByYearTotalBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents btnMarket As System.Windows.Forms.Button
    Friend WithEvents KryptonPage3 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents btnImportExport As System.Windows.Forms.Button
    Friend WithEvents DtImportYearlyBindingSource1 As System.Windows.Forms.BindingSource
End Class
