<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIOperationsLineStaff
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
        Me.dtCCVRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsDashBoard = New FreightUI.dsDashBoard()
        Me.dtStaffUpdatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtSafeCCVRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtOperationStaffBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtImportClientsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtOperationStaffYearBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtShiplineStaffBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtOperationStaffPeriodBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtLineStaffPeriodBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtAirByStaffBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsManagement = New FreightUI.dsManagement()
        Me.DtDatesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.dtTitleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsReports = New FreightUI.dsReports()
        Me.DtOperationStaffBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtOperationStaffYearBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtShiplineStaffBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCCVRToClearedBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCCVRBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtStaffUpdatesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtShortagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.btnReport = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboClientDate = New System.Windows.Forms.ComboBox()
        Me.dtpCToDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpCFromDate = New System.Windows.Forms.DateTimePicker()
        Me.DtOperationStaffPeriodBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DtShiplineStaffBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dtCCVRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsDashBoard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtStaffUpdatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtSafeCCVRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtOperationStaffBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtImportClientsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtOperationStaffYearBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtShiplineStaffBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtOperationStaffPeriodBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtLineStaffPeriodBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtAirByStaffBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsManagement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtDatesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTitleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtOperationStaffBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtOperationStaffYearBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtShiplineStaffBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCCVRToClearedBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCCVRBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtStaffUpdatesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtShortagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtOperationStaffPeriodBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.DtShiplineStaffBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtCCVRBindingSource
        '
        Me.dtCCVRBindingSource.DataMember = "dtCCVR"
        Me.dtCCVRBindingSource.DataSource = Me.dsDashBoard
        '
        'dsDashBoard
        '
        Me.dsDashBoard.DataSetName = "dsDashBoard"
        Me.dsDashBoard.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtStaffUpdatesBindingSource
        '
        Me.dtStaffUpdatesBindingSource.DataMember = "dtStaffUpdates"
        Me.dtStaffUpdatesBindingSource.DataSource = Me.dsDashBoard
        '
        'DtSafeCCVRBindingSource
        '
        Me.DtSafeCCVRBindingSource.DataMember = "dtSafeCCVR"
        Me.DtSafeCCVRBindingSource.DataSource = Me.dsDashBoard
        '
        'DtOperationStaffBindingSource1
        '
        Me.DtOperationStaffBindingSource1.DataMember = "dtOperationStaff"
        Me.DtOperationStaffBindingSource1.DataSource = Me.dsDashBoard
        '
        'DtImportClientsBindingSource
        '
        Me.DtImportClientsBindingSource.DataMember = "dtImportClients"
        Me.DtImportClientsBindingSource.DataSource = Me.dsDashBoard
        '
        'DtOperationStaffYearBindingSource1
        '
        Me.DtOperationStaffYearBindingSource1.DataMember = "dtOperationStaffYear"
        Me.DtOperationStaffYearBindingSource1.DataSource = Me.dsDashBoard
        '
        'DtShiplineStaffBindingSource1
        '
        Me.DtShiplineStaffBindingSource1.DataMember = "dtShiplineStaff"
        Me.DtShiplineStaffBindingSource1.DataSource = Me.dsDashBoard
        '
        'DtOperationStaffPeriodBindingSource1
        '
        Me.DtOperationStaffPeriodBindingSource1.DataMember = "dtOperationStaffPeriod"
        Me.DtOperationStaffPeriodBindingSource1.DataSource = Me.dsDashBoard
        '
        'dtLineStaffPeriodBindingSource
        '
        Me.dtLineStaffPeriodBindingSource.DataMember = "dtLineStaffPeriod"
        Me.dtLineStaffPeriodBindingSource.DataSource = Me.dsDashBoard
        '
        'DtAirByStaffBindingSource
        '
        Me.DtAirByStaffBindingSource.DataMember = "dtAirByStaff"
        Me.DtAirByStaffBindingSource.DataSource = Me.DsManagement
        '
        'DsManagement
        '
        Me.DsManagement.DataSetName = "dsManagement"
        Me.DsManagement.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'DtOperationStaffBindingSource
        '
        Me.DtOperationStaffBindingSource.DataMember = "dtOperationStaff"
        Me.DtOperationStaffBindingSource.DataSource = Me.dsDashBoard
        '
        'DtOperationStaffYearBindingSource
        '
        Me.DtOperationStaffYearBindingSource.DataMember = "dtOperationStaffYear"
        Me.DtOperationStaffYearBindingSource.DataSource = Me.dsDashBoard
        '
        'DtShiplineStaffBindingSource
        '
        Me.DtShiplineStaffBindingSource.DataMember = "dtShiplineStaff"
        Me.DtShiplineStaffBindingSource.DataSource = Me.dsDashBoard
        '
        'DtCCVRToClearedBindingSource
        '
        Me.DtCCVRToClearedBindingSource.DataMember = "dtCCVRToCleared"
        Me.DtCCVRToClearedBindingSource.DataSource = Me.dsDashBoard
        '
        'dtDatesBindingSource
        '
        Me.dtDatesBindingSource.DataMember = "dtDates"
        Me.dtDatesBindingSource.DataSource = Me.dsInvoice
        '
        'DtCCVRBindingSource1
        '
        Me.DtCCVRBindingSource1.DataMember = "dtCCVR"
        Me.DtCCVRBindingSource1.DataSource = Me.dsDashBoard
        '
        'DtStaffUpdatesBindingSource1
        '
        Me.DtStaffUpdatesBindingSource1.DataMember = "dtStaffUpdates"
        Me.DtStaffUpdatesBindingSource1.DataSource = Me.dsDashBoard
        '
        'DtShortagesBindingSource
        '
        Me.DtShortagesBindingSource.DataMember = "dtShortages"
        Me.DtShortagesBindingSource.DataSource = Me.dsDashBoard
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
        ReportDataSource1.Name = "dtCCVR"
        ReportDataSource1.Value = Me.dtCCVRBindingSource
        ReportDataSource2.Name = "dtStaffUpdates"
        ReportDataSource2.Value = Me.dtStaffUpdatesBindingSource
        ReportDataSource3.Name = "dtCCVRStatus"
        ReportDataSource3.Value = Me.DtSafeCCVRBindingSource
        ReportDataSource4.Name = "dtOperationStaff"
        ReportDataSource4.Value = Me.DtOperationStaffBindingSource1
        ReportDataSource5.Name = "dtImportClients"
        ReportDataSource5.Value = Me.DtImportClientsBindingSource
        ReportDataSource6.Name = "dtOperationStaffYear"
        ReportDataSource6.Value = Me.DtOperationStaffYearBindingSource1
        ReportDataSource7.Name = "dtShipline"
        ReportDataSource7.Value = Me.DtShiplineStaffBindingSource1
        ReportDataSource8.Name = "dtOperationsStaffBLsDone"
        ReportDataSource8.Value = Me.DtOperationStaffPeriodBindingSource1
        ReportDataSource9.Name = "dtShippingLineReleaseBLs"
        ReportDataSource9.Value = Me.dtLineStaffPeriodBindingSource
        ReportDataSource10.Name = "dtAirByStaff"
        ReportDataSource10.Value = Me.DtAirByStaffBindingSource
        ReportDataSource11.Name = "dtDates"
        ReportDataSource11.Value = Me.DtDatesBindingSource1
        ReportDataSource12.Name = "dtTitle"
        ReportDataSource12.Value = Me.dtTitleBindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource11)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource12)
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "FreightUI.rptOperationsLineStaff.rdlc"
        Me.ReportViewer3.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.Size = New System.Drawing.Size(1013, 322)
        Me.ReportViewer3.TabIndex = 10
        '
        'btnReport
        '
        Me.btnReport.Location = New System.Drawing.Point(758, 6)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(71, 23)
        Me.btnReport.TabIndex = 91
        Me.btnReport.Text = "Report"
        Me.btnReport.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(390, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 16)
        Me.Label1.TabIndex = 90
        Me.Label1.Text = "From:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(587, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 16)
        Me.Label2.TabIndex = 89
        Me.Label2.Text = "To:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(126, 15)
        Me.Label3.TabIndex = 88
        Me.Label3.Text = "Period Under Review:"
        '
        'cboClientDate
        '
        Me.cboClientDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClientDate.FormattingEnabled = True
        Me.cboClientDate.Items.AddRange(New Object() {"First Quarter", "Second Quarter", "Third Quarter", "Fourth Quarter", "This year to date", "Today", "Yesterday", "This month", "Last month", "This month to date", "Next month", "Next two months", "This year", "Last year"})
        Me.cboClientDate.Location = New System.Drawing.Point(142, 7)
        Me.cboClientDate.Name = "cboClientDate"
        Me.cboClientDate.Size = New System.Drawing.Size(242, 21)
        Me.cboClientDate.TabIndex = 87
        '
        'dtpCToDate
        '
        Me.dtpCToDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpCToDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCToDate.Location = New System.Drawing.Point(621, 8)
        Me.dtpCToDate.Name = "dtpCToDate"
        Me.dtpCToDate.Size = New System.Drawing.Size(129, 20)
        Me.dtpCToDate.TabIndex = 86
        '
        'dtpCFromDate
        '
        Me.dtpCFromDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpCFromDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCFromDate.Location = New System.Drawing.Point(438, 8)
        Me.dtpCFromDate.Name = "dtpCFromDate"
        Me.dtpCFromDate.Size = New System.Drawing.Size(129, 20)
        Me.dtpCFromDate.TabIndex = 85
        '
        'DtOperationStaffPeriodBindingSource
        '
        Me.DtOperationStaffPeriodBindingSource.DataMember = "dtOperationStaffPeriod"
        Me.DtOperationStaffPeriodBindingSource.DataSource = Me.dsDashBoard
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(1, 42)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1027, 354)
        Me.TabControl1.TabIndex = 92
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ReportViewer1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1019, 328)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Staff Container Summary"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ReportViewer3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1019, 328)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Staff Container Details"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.dtpCFromDate)
        Me.Panel1.Controls.Add(Me.btnReport)
        Me.Panel1.Controls.Add(Me.dtpCToDate)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.cboClientDate)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1028, 34)
        Me.Panel1.TabIndex = 93
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource13.Name = "dtOperationStaff"
        ReportDataSource13.Value = Me.DtOperationStaffBindingSource
        ReportDataSource14.Name = "dtImportClients"
        ReportDataSource14.Value = Me.DtImportClientsBindingSource
        ReportDataSource15.Name = "dtOperationStaffYear"
        ReportDataSource15.Value = Me.DtOperationStaffYearBindingSource
        ReportDataSource16.Name = "dtShipline"
        ReportDataSource16.Value = Me.DtShiplineStaffBindingSource2
        ReportDataSource17.Name = "dtAirByStaff"
        ReportDataSource17.Value = Me.DtAirByStaffBindingSource
        ReportDataSource18.Name = "dtDates"
        ReportDataSource18.Value = Me.dtDatesBindingSource
        ReportDataSource19.Name = "dtTitle"
        ReportDataSource19.Value = Me.dtTitleBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource13)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource14)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource15)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource16)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource17)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource18)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource19)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptPortStaffSummary.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1013, 322)
        Me.ReportViewer1.TabIndex = 0
        '
        'DtShiplineStaffBindingSource2
        '
        Me.DtShiplineStaffBindingSource2.DataMember = "dtShiplineStaff"
        Me.DtShiplineStaffBindingSource2.DataSource = Me.dsDashBoard
        '
        'UIOperationsLineStaff
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1028, 408)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "UIOperationsLineStaff"
        Me.Text = "Line and Operations Field Staff"
        CType(Me.dtCCVRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsDashBoard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtStaffUpdatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtSafeCCVRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtOperationStaffBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtImportClientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtOperationStaffYearBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtShiplineStaffBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtOperationStaffPeriodBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtLineStaffPeriodBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtAirByStaffBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsManagement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtDatesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTitleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtOperationStaffBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtOperationStaffYearBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtShiplineStaffBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCCVRToClearedBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCCVRBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtStaffUpdatesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtShortagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtOperationStaffPeriodBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DtShiplineStaffBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents ReportViewer3 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtCCVRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsDashBoard As FreightUI.dsDashBoard
    Friend WithEvents dtStaffUpdatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtCCVRBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtStaffUpdatesBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtSafeCCVRBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtOperationStaffBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtImportClientsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtOperationStaffYearBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtShiplineStaffBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtCCVRToClearedBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtShortagesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtAirByStaffBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsManagement As FreightUI.dsManagement
    Friend WithEvents btnReport As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboClientDate As System.Windows.Forms.ComboBox
    Friend WithEvents dtpCToDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpCFromDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtLineStaffPeriodBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsInvoice As FreightUI.dsInvoice
    Friend WithEvents dtTitleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsReports As FreightUI.dsReports
    Friend WithEvents DtOperationStaffPeriodBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtDatesBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtOperationStaffBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtShiplineStaffBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtOperationStaffYearBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtOperationStaffPeriodBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DtShiplineStaffBindingSource2 As System.Windows.Forms.BindingSource
End Class
