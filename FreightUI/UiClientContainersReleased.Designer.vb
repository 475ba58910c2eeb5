<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UiClientContainersReleased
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
        Dim ReportDataSource18 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource19 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource20 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource21 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource22 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource23 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource24 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource25 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource26 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource27 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource28 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource29 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource30 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource31 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource32 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource33 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource34 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource35 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource36 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource37 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource38 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.DtContainersReleasedBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReports = New FreightUI.dsReports()
        Me.dtContainersReleasedBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtContainersReleasedAirportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtClientImportSummaryBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtShortagesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsTracking = New FreightUI.dsTracking()
        Me.DtBOELevelBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtContainersReleasedExWarehousingBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboJobType = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel46 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboDept = New Stimulsoft.Controls.StiComboBox()
        Me.cboLines = New Stimulsoft.Controls.StiComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnAllClients = New System.Windows.Forms.Button()
        Me.cboClients = New Stimulsoft.Controls.StiComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnRefreshClient = New System.Windows.Forms.Button()
        Me.cboClientDate = New System.Windows.Forms.ComboBox()
        Me.dtpCToDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpCFromDate = New System.Windows.Forms.DateTimePicker()
        Me.KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage4 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer4 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonPage3 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage6 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer6 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage5 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer5 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage7 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.rptShortages = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage8 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer7 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.btnSelectedPending = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lvListClients = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.KryptonPage9 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer8 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dtShipmentInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtClientImportSummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtShortagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtBOELevelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtTotalContainersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtContainersReleasedExWarehousingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtContainersReleasedBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtContainersReleasedBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtContainersReleasedAirportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtClientImportSummaryBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtShortagesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsTracking, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBOELevelBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtContainersReleasedExWarehousingBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage1.SuspendLayout()
        CType(Me.KryptonPage4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage4.SuspendLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage2.SuspendLayout()
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage3.SuspendLayout()
        CType(Me.KryptonPage6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage6.SuspendLayout()
        CType(Me.KryptonPage5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage5.SuspendLayout()
        CType(Me.KryptonPage7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage7.SuspendLayout()
        CType(Me.KryptonPage8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage8.SuspendLayout()
        CType(Me.lvListClients, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPage9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage9.SuspendLayout()
        CType(Me.dtShipmentInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtClientImportSummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtShortagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBOELevelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtTotalContainersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtContainersReleasedExWarehousingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'DtContainersReleasedBindingSource1
        '
        Me.DtContainersReleasedBindingSource1.DataMember = "dtContainersReleased"
        Me.DtContainersReleasedBindingSource1.DataSource = Me.DsReports
        '
        'DsReports
        '
        Me.DsReports.DataSetName = "dsReports"
        Me.DsReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtContainersReleasedBindingSource
        '
        Me.dtContainersReleasedBindingSource.DataMember = "dtContainersReleased"
        Me.dtContainersReleasedBindingSource.DataSource = Me.DsReports
        '
        'DtContainersReleasedAirportBindingSource
        '
        Me.DtContainersReleasedAirportBindingSource.DataMember = "dtContainersReleasedAirport"
        Me.DtContainersReleasedAirportBindingSource.DataSource = Me.DsReports
        '
        'DtClientImportSummaryBindingSource1
        '
        Me.DtClientImportSummaryBindingSource1.DataMember = "dtClientImportSummary"
        Me.DtClientImportSummaryBindingSource1.DataSource = Me.dsFreight
        '
        'DtShortagesBindingSource1
        '
        Me.DtShortagesBindingSource1.DataMember = "dtShortages"
        Me.DtShortagesBindingSource1.DataSource = Me.dsTracking
        '
        'dsTracking
        '
        Me.dsTracking.DataSetName = "dsTracking"
        Me.dsTracking.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtBOELevelBindingSource1
        '
        Me.DtBOELevelBindingSource1.DataMember = "dtBOELevel"
        Me.DtBOELevelBindingSource1.DataSource = Me.dsTracking
        '
        'DtContainersReleasedExWarehousingBindingSource1
        '
        Me.DtContainersReleasedExWarehousingBindingSource1.DataMember = "dtContainersReleasedExWarehousing"
        Me.DtContainersReleasedExWarehousingBindingSource1.DataSource = Me.DsReports
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource18.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource18.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource19.Name = "dsInvoice_dtDates"
        ReportDataSource19.Value = Me.dtDatesBindingSource
        ReportDataSource20.Name = "dtReports_dtContainersReleased"
        ReportDataSource20.Value = Me.DtContainersReleasedBindingSource1
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource18)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource19)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource20)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "FreightUI.rptShipmentContainersPackageReleased.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(9, 3)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(1016, 332)
        Me.ReportViewer2.TabIndex = 78
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel2.Controls.Add(Me.cboJobType)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLabel46)
        Me.KryptonPanel2.Controls.Add(Me.cboDept)
        Me.KryptonPanel2.Controls.Add(Me.cboLines)
        Me.KryptonPanel2.Controls.Add(Me.Label4)
        Me.KryptonPanel2.Controls.Add(Me.btnAllClients)
        Me.KryptonPanel2.Controls.Add(Me.cboClients)
        Me.KryptonPanel2.Controls.Add(Me.Label9)
        Me.KryptonPanel2.Controls.Add(Me.Label1)
        Me.KryptonPanel2.Controls.Add(Me.Label2)
        Me.KryptonPanel2.Controls.Add(Me.Label3)
        Me.KryptonPanel2.Controls.Add(Me.btnRefreshClient)
        Me.KryptonPanel2.Controls.Add(Me.cboClientDate)
        Me.KryptonPanel2.Controls.Add(Me.dtpCToDate)
        Me.KryptonPanel2.Controls.Add(Me.dtpCFromDate)
        Me.KryptonPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel2.Size = New System.Drawing.Size(1029, 62)
        Me.KryptonPanel2.TabIndex = 7
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(760, 14)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(62, 20)
        Me.KryptonLabel1.TabIndex = 128
        Me.KryptonLabel1.Values.Text = "Job Type:"
        '
        'cboJobType
        '
        Me.cboJobType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboJobType.FormattingEnabled = True
        Me.cboJobType.Items.AddRange(New Object() {"", "AIR WAYBILL", "BULK/ VESSEL", "FULL CONTAINER", "PART CONTAINER", "WAYBILL"})
        Me.cboJobType.Location = New System.Drawing.Point(760, 38)
        Me.cboJobType.Name = "cboJobType"
        Me.cboJobType.Size = New System.Drawing.Size(130, 21)
        Me.cboJobType.TabIndex = 127
        '
        'KryptonLabel46
        '
        Me.KryptonLabel46.Location = New System.Drawing.Point(896, 17)
        Me.KryptonLabel46.Name = "KryptonLabel46"
        Me.KryptonLabel46.Size = New System.Drawing.Size(130, 20)
        Me.KryptonLabel46.TabIndex = 126
        Me.KryptonLabel46.Values.Text = "Initiating Department:"
        '
        'cboDept
        '
        Me.cboDept.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDept.FormattingEnabled = True
        Me.cboDept.Location = New System.Drawing.Point(896, 41)
        Me.cboDept.Name = "cboDept"
        Me.cboDept.Size = New System.Drawing.Size(130, 21)
        Me.cboDept.TabIndex = 125
        '
        'cboLines
        '
        Me.cboLines.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLines.FormattingEnabled = True
        Me.cboLines.Location = New System.Drawing.Point(498, 9)
        Me.cboLines.Name = "cboLines"
        Me.cboLines.Size = New System.Drawing.Size(185, 21)
        Me.cboLines.TabIndex = 81
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(406, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 14)
        Me.Label4.TabIndex = 82
        Me.Label4.Text = "Shipping Line:"
        '
        'btnAllClients
        '
        Me.btnAllClients.Location = New System.Drawing.Point(337, 9)
        Me.btnAllClients.Name = "btnAllClients"
        Me.btnAllClients.Size = New System.Drawing.Size(64, 46)
        Me.btnAllClients.TabIndex = 80
        Me.btnAllClients.Text = "All Clients"
        Me.btnAllClients.UseVisualStyleBackColor = True
        '
        'cboClients
        '
        Me.cboClients.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClients.FormattingEnabled = True
        Me.cboClients.Location = New System.Drawing.Point(498, 39)
        Me.cboClients.Name = "cboClients"
        Me.cboClients.Size = New System.Drawing.Size(185, 21)
        Me.cboClients.TabIndex = 78
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(422, 40)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 14)
        Me.Label9.TabIndex = 79
        Me.Label9.Text = "Consignee:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(154, 9)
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
        Me.Label2.Location = New System.Drawing.Point(168, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 16)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "To:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 16)
        Me.Label3.TabIndex = 75
        Me.Label3.Text = "Date Delivered:"
        '
        'btnRefreshClient
        '
        Me.btnRefreshClient.Location = New System.Drawing.Point(689, 10)
        Me.btnRefreshClient.Name = "btnRefreshClient"
        Me.btnRefreshClient.Size = New System.Drawing.Size(53, 46)
        Me.btnRefreshClient.TabIndex = 74
        Me.btnRefreshClient.Text = "Refresh"
        Me.btnRefreshClient.UseVisualStyleBackColor = True
        Me.btnRefreshClient.Visible = False
        '
        'cboClientDate
        '
        Me.cboClientDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClientDate.FormattingEnabled = True
        Me.cboClientDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "Next month", "Next two months", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboClientDate.Location = New System.Drawing.Point(3, 31)
        Me.cboClientDate.Name = "cboClientDate"
        Me.cboClientDate.Size = New System.Drawing.Size(150, 21)
        Me.cboClientDate.TabIndex = 71
        '
        'dtpCToDate
        '
        Me.dtpCToDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpCToDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCToDate.Location = New System.Drawing.Point(202, 35)
        Me.dtpCToDate.Name = "dtpCToDate"
        Me.dtpCToDate.Size = New System.Drawing.Size(129, 20)
        Me.dtpCToDate.TabIndex = 70
        '
        'dtpCFromDate
        '
        Me.dtpCFromDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpCFromDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCFromDate.Location = New System.Drawing.Point(202, 9)
        Me.dtpCFromDate.Name = "dtpCFromDate"
        Me.dtpCFromDate.Size = New System.Drawing.Size(129, 20)
        Me.dtpCFromDate.TabIndex = 69
        '
        'KryptonNavigator1
        '
        Me.KryptonNavigator1.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.KryptonNavigator1.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.KryptonNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonNavigator1.Location = New System.Drawing.Point(0, 62)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage1, Me.KryptonPage4, Me.KryptonPage2, Me.KryptonPage3, Me.KryptonPage6, Me.KryptonPage5, Me.KryptonPage7, Me.KryptonPage8, Me.KryptonPage9})
        Me.KryptonNavigator1.SelectedIndex = 3
        Me.KryptonNavigator1.Size = New System.Drawing.Size(1029, 379)
        Me.KryptonNavigator1.TabIndex = 79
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
        Me.KryptonPage1.Size = New System.Drawing.Size(1027, 352)
        Me.KryptonPage1.Text = "TOTAL CLEARED LIST"
        Me.KryptonPage1.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage1.UniqueName = "5463FEFA1A8542F791A9C0205BEFCF0B"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource21.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource21.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource22.Name = "dsInvoice_dtDates"
        ReportDataSource22.Value = Me.dtDatesBindingSource
        ReportDataSource23.Name = "dtReports_dtContainersReleased"
        ReportDataSource23.Value = Me.dtContainersReleasedBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource21)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource22)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource23)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptContainersClearedList.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1027, 352)
        Me.ReportViewer1.TabIndex = 0
        '
        'KryptonPage4
        '
        Me.KryptonPage4.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage4.Controls.Add(Me.ReportViewer4)
        Me.KryptonPage4.Flags = 65534
        Me.KryptonPage4.LastVisibleSet = True
        Me.KryptonPage4.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage4.Name = "KryptonPage4"
        Me.KryptonPage4.Size = New System.Drawing.Size(1027, 352)
        Me.KryptonPage4.Text = "DUTY - CLEARED DAYS"
        Me.KryptonPage4.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage4.UniqueName = "C779C9767728459291AF6E575614CACF"
        '
        'ReportViewer4
        '
        Me.ReportViewer4.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource24.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource24.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource25.Name = "dsInvoice_dtDates"
        ReportDataSource25.Value = Me.dtDatesBindingSource
        ReportDataSource26.Name = "dtReports_dtContainersReleased"
        ReportDataSource26.Value = Me.dtContainersReleasedBindingSource
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource24)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource25)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource26)
        Me.ReportViewer4.LocalReport.ReportEmbeddedResource = "FreightUI.rptContainersClearedListCCVR.rdlc"
        Me.ReportViewer4.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer4.Name = "ReportViewer4"
        Me.ReportViewer4.Size = New System.Drawing.Size(1027, 352)
        Me.ReportViewer4.TabIndex = 0
        '
        'KryptonPage2
        '
        Me.KryptonPage2.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage2.Controls.Add(Me.ReportViewer2)
        Me.KryptonPage2.Flags = 65534
        Me.KryptonPage2.LastVisibleSet = True
        Me.KryptonPage2.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage2.Name = "KryptonPage2"
        Me.KryptonPage2.Size = New System.Drawing.Size(1027, 352)
        Me.KryptonPage2.Text = "CLIENTS && TOTAL CONTAINERS"
        Me.KryptonPage2.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage2.UniqueName = "6AD67303F74043A820AB91847F37D8BB"
        '
        'KryptonPage3
        '
        Me.KryptonPage3.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage3.Controls.Add(Me.ReportViewer3)
        Me.KryptonPage3.Flags = 65534
        Me.KryptonPage3.LastVisibleSet = True
        Me.KryptonPage3.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage3.Name = "KryptonPage3"
        Me.KryptonPage3.Size = New System.Drawing.Size(1027, 352)
        Me.KryptonPage3.Text = "TOTAL IMPORT"
        Me.KryptonPage3.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage3.UniqueName = "05BEC2EFD1184A6E9DB8EC467B7BD0E7"
        '
        'ReportViewer3
        '
        Me.ReportViewer3.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource27.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource27.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource28.Name = "dsInvoice_dtDates"
        ReportDataSource28.Value = Me.dtDatesBindingSource
        ReportDataSource29.Name = "dtReports_dtContainersReleased"
        ReportDataSource29.Value = Me.dtContainersReleasedBindingSource
        ReportDataSource30.Name = "dsReports_dtContainersReleasedAirport"
        ReportDataSource30.Value = Me.DtContainersReleasedAirportBindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource27)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource28)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource29)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource30)
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "FreightUI.rptContainersClearedListImportOrExport.rdlc"
        Me.ReportViewer3.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.Size = New System.Drawing.Size(1027, 352)
        Me.ReportViewer3.TabIndex = 0
        '
        'KryptonPage6
        '
        Me.KryptonPage6.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage6.Controls.Add(Me.ReportViewer6)
        Me.KryptonPage6.Flags = 65534
        Me.KryptonPage6.LastVisibleSet = True
        Me.KryptonPage6.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage6.Name = "KryptonPage6"
        Me.KryptonPage6.Size = New System.Drawing.Size(1027, 352)
        Me.KryptonPage6.Text = "IMPORT SUMMARY"
        Me.KryptonPage6.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage6.UniqueName = "B4831453C1BA451D61B3D943CBF0EDD7"
        '
        'ReportViewer6
        '
        Me.ReportViewer6.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource31.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource31.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource32.Name = "dsInvoice_dtDates"
        ReportDataSource32.Value = Me.dtDatesBindingSource
        ReportDataSource33.Name = "dtReports_dtClientImportSummary"
        ReportDataSource33.Value = Me.DtClientImportSummaryBindingSource1
        Me.ReportViewer6.LocalReport.DataSources.Add(ReportDataSource31)
        Me.ReportViewer6.LocalReport.DataSources.Add(ReportDataSource32)
        Me.ReportViewer6.LocalReport.DataSources.Add(ReportDataSource33)
        Me.ReportViewer6.LocalReport.ReportEmbeddedResource = "FreightUI.rptClientImportSummary.rdlc"
        Me.ReportViewer6.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer6.Name = "ReportViewer6"
        Me.ReportViewer6.Size = New System.Drawing.Size(1027, 352)
        Me.ReportViewer6.TabIndex = 1
        '
        'KryptonPage5
        '
        Me.KryptonPage5.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage5.Controls.Add(Me.ReportViewer5)
        Me.KryptonPage5.Flags = 65534
        Me.KryptonPage5.LastVisibleSet = True
        Me.KryptonPage5.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage5.Name = "KryptonPage5"
        Me.KryptonPage5.Size = New System.Drawing.Size(1027, 352)
        Me.KryptonPage5.Text = "TOTAL EXPORT"
        Me.KryptonPage5.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage5.UniqueName = "C26AC174814A4BB134877E52D275F06A"
        Me.KryptonPage5.Visible = False
        '
        'ReportViewer5
        '
        Me.ReportViewer5.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource34.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource34.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource35.Name = "dsInvoice_dtDates"
        ReportDataSource35.Value = Me.dtDatesBindingSource
        ReportDataSource36.Name = "dtReports_dtContainersReleased"
        ReportDataSource36.Value = Me.dtContainersReleasedBindingSource
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource34)
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource35)
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource36)
        Me.ReportViewer5.LocalReport.ReportEmbeddedResource = "FreightUI.rptContainersClearedListExport.rdlc"
        Me.ReportViewer5.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer5.Name = "ReportViewer5"
        Me.ReportViewer5.Size = New System.Drawing.Size(1027, 352)
        Me.ReportViewer5.TabIndex = 1
        '
        'KryptonPage7
        '
        Me.KryptonPage7.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage7.Controls.Add(Me.rptShortages)
        Me.KryptonPage7.Flags = 65534
        Me.KryptonPage7.LastVisibleSet = True
        Me.KryptonPage7.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage7.Name = "KryptonPage7"
        Me.KryptonPage7.Size = New System.Drawing.Size(1027, 352)
        Me.KryptonPage7.Text = "SHORTAGES"
        Me.KryptonPage7.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage7.UniqueName = "27B0CFA5258641A037B4E89CFD342302"
        '
        'rptShortages
        '
        Me.rptShortages.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource37.Name = "dsTracking_dtShortages"
        ReportDataSource37.Value = Me.DtShortagesBindingSource1
        ReportDataSource38.Name = "dtDates"
        ReportDataSource38.Value = Me.dtDatesBindingSource
        Me.rptShortages.LocalReport.DataSources.Add(ReportDataSource37)
        Me.rptShortages.LocalReport.DataSources.Add(ReportDataSource38)
        Me.rptShortages.LocalReport.ReportEmbeddedResource = "FreightUI.rptPackageShortages.rdlc"
        Me.rptShortages.Location = New System.Drawing.Point(0, 0)
        Me.rptShortages.Name = "rptShortages"
        Me.rptShortages.Size = New System.Drawing.Size(1027, 352)
        Me.rptShortages.TabIndex = 2
        '
        'KryptonPage8
        '
        Me.KryptonPage8.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage8.Controls.Add(Me.ReportViewer7)
        Me.KryptonPage8.Controls.Add(Me.btnSelectedPending)
        Me.KryptonPage8.Controls.Add(Me.lvListClients)
        Me.KryptonPage8.Flags = 65534
        Me.KryptonPage8.LastVisibleSet = True
        Me.KryptonPage8.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage8.Name = "KryptonPage8"
        Me.KryptonPage8.Size = New System.Drawing.Size(1027, 352)
        Me.KryptonPage8.Text = "CLIENT BLS DELIVERED"
        Me.KryptonPage8.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage8.UniqueName = "A5433E85718A4DFBEFAA5DA84C0AFF68"
        '
        'ReportViewer7
        '
        Me.ReportViewer7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ReportViewer7.DocumentMapWidth = 49
        ReportDataSource1.Name = "dsTracking_dtBOELevel"
        ReportDataSource1.Value = Me.DtBOELevelBindingSource1
        ReportDataSource2.Name = "dsInvoice_dtDates"
        ReportDataSource2.Value = Me.dtDatesBindingSource
        ReportDataSource3.Name = "dsFreight_CompanyDetails"
        ReportDataSource3.Value = Me.dtCompanyDetailsBindingSource
        Me.ReportViewer7.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer7.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer7.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer7.LocalReport.ReportEmbeddedResource = "FreightUI.rptClientDeliveredBLsWELTAREL.rdlc"
        Me.ReportViewer7.Location = New System.Drawing.Point(2, 3)
        Me.ReportViewer7.Name = "ReportViewer7"
        Me.ReportViewer7.Size = New System.Drawing.Size(830, 346)
        Me.ReportViewer7.TabIndex = 12
        '
        'btnSelectedPending
        '
        Me.btnSelectedPending.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelectedPending.Location = New System.Drawing.Point(838, 301)
        Me.btnSelectedPending.Name = "btnSelectedPending"
        Me.btnSelectedPending.Size = New System.Drawing.Size(187, 41)
        Me.btnSelectedPending.TabIndex = 11
        Me.btnSelectedPending.Values.Text = "Selected Clients"
        '
        'lvListClients
        '
        Me.lvListClients.AllColumns.Add(Me.OlvColumn2)
        Me.lvListClients.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvListClients.CellEditUseWholeCell = False
        Me.lvListClients.CheckBoxes = True
        Me.lvListClients.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn2})
        Me.lvListClients.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvListClients.FullRowSelect = True
        Me.lvListClients.GridLines = True
        Me.lvListClients.HideSelection = False
        Me.lvListClients.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvListClients.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvListClients.Location = New System.Drawing.Point(838, 3)
        Me.lvListClients.Name = "lvListClients"
        Me.lvListClients.ShowGroups = False
        Me.lvListClients.Size = New System.Drawing.Size(186, 292)
        Me.lvListClients.TabIndex = 10
        Me.lvListClients.UseCompatibleStateImageBehavior = False
        Me.lvListClients.View = System.Windows.Forms.View.Details
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "name"
        Me.OlvColumn2.Text = "Name"
        Me.OlvColumn2.Width = 200
        '
        'KryptonPage9
        '
        Me.KryptonPage9.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage9.Controls.Add(Me.ReportViewer8)
        Me.KryptonPage9.Flags = 65534
        Me.KryptonPage9.LastVisibleSet = True
        Me.KryptonPage9.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage9.Name = "KryptonPage9"
        Me.KryptonPage9.Size = New System.Drawing.Size(1027, 352)
        Me.KryptonPage9.Text = "EX-WAREHOUSING"
        Me.KryptonPage9.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage9.UniqueName = "7EF48FFB328A4CE84FACFAF32E040D56"
        '
        'ReportViewer8
        '
        Me.ReportViewer8.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource4.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource4.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource5.Name = "dsInvoice_dtDates"
        ReportDataSource5.Value = Me.dtDatesBindingSource
        ReportDataSource6.Name = "dtReports_dtContainersReleased"
        ReportDataSource6.Value = Me.DtContainersReleasedExWarehousingBindingSource1
        Me.ReportViewer8.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer8.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer8.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer8.LocalReport.ReportEmbeddedResource = "FreightUI.rptContainersClearedExWarehousing.rdlc"
        Me.ReportViewer8.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer8.Name = "ReportViewer8"
        Me.ReportViewer8.Size = New System.Drawing.Size(1027, 352)
        Me.ReportViewer8.TabIndex = 1
        '
        'dtShipmentInfoBindingSource
        '
        Me.dtShipmentInfoBindingSource.DataMember = "dtShipmentInfo"
        Me.dtShipmentInfoBindingSource.DataSource = Me.dsFreight
        '
        'dtClientImportSummaryBindingSource
        '
        Me.dtClientImportSummaryBindingSource.DataMember = "dtClientImportSummary"
        Me.dtClientImportSummaryBindingSource.DataSource = Me.dsFreight
        '
        'dtShortagesBindingSource
        '
        Me.dtShortagesBindingSource.DataMember = "dtShortages"
        Me.dtShortagesBindingSource.DataSource = Me.dsTracking
        '
        'dtBOELevelBindingSource
        '
        Me.dtBOELevelBindingSource.DataMember = "dtBOELevel"
        Me.dtBOELevelBindingSource.DataSource = Me.dsTracking
        '
        'DtTotalContainersBindingSource
        '
        Me.DtTotalContainersBindingSource.DataMember = "dtTotalContainers"
        Me.DtTotalContainersBindingSource.DataSource = Me.DsReports
        '
        'dtContainersReleasedExWarehousingBindingSource
        '
        Me.dtContainersReleasedExWarehousingBindingSource.DataMember = "dtContainersReleasedExWarehousing"
        Me.dtContainersReleasedExWarehousingBindingSource.DataSource = Me.DsReports
        '
        'UiClientContainersReleased
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1029, 441)
        Me.Controls.Add(Me.KryptonNavigator1)
        Me.Controls.Add(Me.KryptonPanel2)
        Me.Name = "UiClientContainersReleased"
        Me.Text = "Containers Cleared Breakdown"
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtContainersReleasedBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtContainersReleasedBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtContainersReleasedAirportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtClientImportSummaryBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtShortagesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsTracking, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBOELevelBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtContainersReleasedExWarehousingBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.KryptonPanel2.PerformLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        CType(Me.KryptonPage4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage4.ResumeLayout(False)
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage2.ResumeLayout(False)
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage3.ResumeLayout(False)
        CType(Me.KryptonPage6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage6.ResumeLayout(False)
        CType(Me.KryptonPage5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage5.ResumeLayout(False)
        CType(Me.KryptonPage7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage7.ResumeLayout(False)
        CType(Me.KryptonPage8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage8.ResumeLayout(False)
        CType(Me.lvListClients, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPage9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage9.ResumeLayout(False)
        CType(Me.dtShipmentInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtClientImportSummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtShortagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBOELevelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtTotalContainersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtContainersReleasedExWarehousingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents dtShipmentInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDatesBindingSource As BindingSource
    Friend WithEvents dsInvoice As FreightUI.dsInvoice
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents DtTotalContainersBindingSource As BindingSource
    Friend WithEvents DsReports As FreightUI.dsReports
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents btnRefreshClient As Button
    Friend WithEvents cboClientDate As ComboBox
    Friend WithEvents dtpCToDate As DateTimePicker
    Friend WithEvents dtpCFromDate As DateTimePicker
    Friend WithEvents cboClients As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label9 As Label
    Friend WithEvents dtContainersReleasedBindingSource As BindingSource
    Friend WithEvents DtContainersReleasedBindingSource1 As BindingSource
    Friend WithEvents btnAllClients As Button
    Friend WithEvents cboLines As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents KryptonNavigator1 As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents KryptonPage1 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents KryptonPage2 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonPage3 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer3 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents cboDept As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel46 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboJobType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonPage4 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer4 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents KryptonPage5 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer5 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents KryptonPage6 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer6 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtClientImportSummaryBindingSource As BindingSource
    Friend WithEvents DtClientImportSummaryBindingSource1 As BindingSource
    Friend WithEvents DtContainersReleasedAirportBindingSource As BindingSource
    Friend WithEvents KryptonPage7 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents rptShortages As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtShortagesBindingSource As BindingSource
    Friend WithEvents dsTracking As FreightUI.dsTracking
    Friend WithEvents DtShortagesBindingSource1 As BindingSource
    Friend WithEvents KryptonPage8 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer7 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents btnSelectedPending As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lvListClients As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents dtBOELevelBindingSource As BindingSource
    Friend WithEvents DtBOELevelBindingSource1 As BindingSource
    Friend WithEvents KryptonPage9 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer8 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtContainersReleasedExWarehousingBindingSource As BindingSource
    Friend WithEvents DtContainersReleasedExWarehousingBindingSource1 As BindingSource

End Class
