<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIBillInvoiceTracking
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
        Me.DtInvoiceTrackingBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsTracking = New FreightUI.dsTracking()
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.DtDatesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.DtTitleBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReports = New FreightUI.dsReports()
        Me.DtClientInvoiceListBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DAccounting = New FreightUI.DAccounting()
        Me.dtDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsReportsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtTitleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.rvwrInitial = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboBillStatus = New Stimulsoft.Controls.StiComboBox()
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
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsFreightBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtInvoiceTrackingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtClientInvoiceListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.DtInvoiceTrackingBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsTracking, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtDatesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtTitleBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtClientInvoiceListBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtTitleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage3.SuspendLayout()
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage1.SuspendLayout()
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInvoiceTrackingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtClientInvoiceListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'DtInvoiceTrackingBindingSource1
        '
        Me.DtInvoiceTrackingBindingSource1.DataMember = "dtInvoiceTracking"
        Me.DtInvoiceTrackingBindingSource1.DataSource = Me.dsTracking
        '
        'dsTracking
        '
        Me.dsTracking.DataSetName = "dsTracking"
        Me.dsTracking.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'DtTitleBindingSource1
        '
        Me.DtTitleBindingSource1.DataMember = "dtTitle"
        Me.DtTitleBindingSource1.DataSource = Me.DsReports
        '
        'DsReports
        '
        Me.DsReports.DataSetName = "dsReports"
        Me.DsReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtClientInvoiceListBindingSource1
        '
        Me.DtClientInvoiceListBindingSource1.DataMember = "dtClientInvoiceList"
        Me.DtClientInvoiceListBindingSource1.DataSource = Me.DAccounting
        '
        'DAccounting
        '
        Me.DAccounting.DataSetName = "DAccounting"
        Me.DAccounting.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtDatesBindingSource
        '
        Me.dtDatesBindingSource.DataMember = "dtDates"
        Me.dtDatesBindingSource.DataSource = Me.dsInvoice
        '
        'dsReportsBindingSource
        '
        Me.dsReportsBindingSource.DataMember = "dsReports"
        '
        'DtTitleBindingSource
        '
        Me.DtTitleBindingSource.DataMember = "dtTitle"
        Me.DtTitleBindingSource.DataSource = Me.DsReports
        '
        'rvwrInitial
        '
        Me.rvwrInitial.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsFreight_dtBLJobSummaryTerminal"
        ReportDataSource1.Value = Me.DtInvoiceTrackingBindingSource1
        ReportDataSource2.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource2.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource3.Name = "dsInvoice_dtDates"
        ReportDataSource3.Value = Me.DtDatesBindingSource1
        ReportDataSource4.Name = "dsTitle"
        ReportDataSource4.Value = Me.DtTitleBindingSource1
        Me.rvwrInitial.LocalReport.DataSources.Add(ReportDataSource1)
        Me.rvwrInitial.LocalReport.DataSources.Add(ReportDataSource2)
        Me.rvwrInitial.LocalReport.DataSources.Add(ReportDataSource3)
        Me.rvwrInitial.LocalReport.DataSources.Add(ReportDataSource4)
        Me.rvwrInitial.LocalReport.ReportEmbeddedResource = "FreightUI.rptBillInvoiceTracking.rdlc"
        Me.rvwrInitial.Location = New System.Drawing.Point(0, 0)
        Me.rvwrInitial.Name = "rvwrInitial"
        Me.rvwrInitial.Size = New System.Drawing.Size(1001, 357)
        Me.rvwrInitial.TabIndex = 0
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel5)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel4)
        Me.KryptonPanel1.Controls.Add(Me.cboBillStatus)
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
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.KryptonPanel1.Size = New System.Drawing.Size(1004, 62)
        Me.KryptonPanel1.TabIndex = 2
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(773, 30)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(129, 20)
        Me.KryptonLabel5.TabIndex = 25
        Me.KryptonLabel5.Values.Text = "BY DATE COMPLETED"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(5, 5)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(81, 20)
        Me.KryptonLabel4.TabIndex = 24
        Me.KryptonLabel4.Values.Text = "BILL STATUS:"
        '
        'cboBillStatus
        '
        Me.cboBillStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBillStatus.FormattingEnabled = True
        Me.cboBillStatus.Items.AddRange(New Object() {"COMPLETED", "DISPATCHED", "DELIVERED", "PENDING"})
        Me.cboBillStatus.Location = New System.Drawing.Point(5, 30)
        Me.cboBillStatus.Name = "cboBillStatus"
        Me.cboBillStatus.Size = New System.Drawing.Size(195, 21)
        Me.cboBillStatus.TabIndex = 23
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(687, 7)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(80, 20)
        Me.KryptonLabel1.TabIndex = 20
        Me.KryptonLabel1.Values.Text = "Select Client:"
        '
        'cboClient
        '
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(773, 5)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(219, 21)
        Me.cboClient.TabIndex = 17
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(251, 7)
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
        Me.cboDate.Location = New System.Drawing.Point(300, 6)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(217, 21)
        Me.cboDate.TabIndex = 14
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(434, 38)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel3.TabIndex = 13
        Me.KryptonLabel3.Values.Text = "End Date"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(222, 36)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel2.TabIndex = 12
        Me.KryptonLabel2.Values.Text = "Start Date"
        '
        'dtpto
        '
        Me.dtpto.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpto.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpto.Location = New System.Drawing.Point(497, 38)
        Me.dtpto.Name = "dtpto"
        Me.dtpto.Size = New System.Drawing.Size(130, 20)
        Me.dtpto.TabIndex = 10
        '
        'dtpfrom
        '
        Me.dtpfrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpfrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpfrom.Location = New System.Drawing.Point(290, 37)
        Me.dtpfrom.Name = "dtpfrom"
        Me.dtpfrom.Size = New System.Drawing.Size(138, 20)
        Me.dtpfrom.TabIndex = 11
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(525, 4)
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
        Me.KryptonNavigator1.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.KryptonNavigator1.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.KryptonNavigator1.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.KryptonNavigator1.Group.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.ControlClient
        Me.KryptonNavigator1.Location = New System.Drawing.Point(2, 63)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarCheckButtonGroupInside
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage3, Me.KryptonPage2, Me.KryptonPage1})
        Me.KryptonNavigator1.SelectedIndex = 1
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
        Me.KryptonPage3.Text = "BILLS COMPLETED, DISPATCHED OR DELIVERED"
        Me.KryptonPage3.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage3.UniqueName = "FBD6AD8AE8B64F1FE1AD31EB00CB5A9F"
        '
        'KryptonPage1
        '
        Me.KryptonPage1.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage1.Controls.Add(Me.ReportViewer1)
        Me.KryptonPage1.Flags = 65534
        Me.KryptonPage1.LastVisibleSet = True
        Me.KryptonPage1.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage1.Name = "KryptonPage1"
        Me.KryptonPage1.Size = New System.Drawing.Size(1001, 357)
        Me.KryptonPage1.Text = "CUSTOMER INVOICES / BILLS"
        Me.KryptonPage1.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage1.UniqueName = "A63A937CD05042A6E891B5C13124DDD4"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource5.Name = "DAccounting_dtClientInvoiceList"
        ReportDataSource5.Value = Me.DtClientInvoiceListBindingSource1
        ReportDataSource6.Name = "dtCompanyDetails"
        ReportDataSource6.Value = Me.dtCompanyDetailsBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptTrackingCustomerInvoice.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1001, 357)
        Me.ReportViewer1.TabIndex = 1
        '
        'dsFreightBindingSource
        '
        Me.dsFreightBindingSource.DataMember = "dtBLJobSummary"
        Me.dsFreightBindingSource.DataSource = GetType(FreightUI.dsFreight)
        '
        'dtInvoiceTrackingBindingSource
        '
        Me.dtInvoiceTrackingBindingSource.DataMember = "dtInvoiceTracking"
        Me.dtInvoiceTrackingBindingSource.DataSource = Me.dsTracking
        '
        'dtClientInvoiceListBindingSource
        '
        Me.dtClientInvoiceListBindingSource.DataMember = "dtClientInvoiceList"
        Me.dtClientInvoiceListBindingSource.DataSource = Me.DAccounting
        '
        'KryptonPage2
        '
        Me.KryptonPage2.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage2.Controls.Add(Me.ReportViewer2)
        Me.KryptonPage2.Flags = 65534
        Me.KryptonPage2.LastVisibleSet = True
        Me.KryptonPage2.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage2.Name = "KryptonPage2"
        Me.KryptonPage2.Size = New System.Drawing.Size(1001, 357)
        Me.KryptonPage2.Text = "BILLS COMPLETED"
        Me.KryptonPage2.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage2.UniqueName = "AB258FA55BDD465F688B76240E48330A"
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource7.Name = "dsFreight_dtBLJobSummaryTerminal"
        ReportDataSource7.Value = Me.dtInvoiceTrackingBindingSource
        ReportDataSource8.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource8.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource9.Name = "dsInvoice_dtDates"
        ReportDataSource9.Value = Me.dtDatesBindingSource
        ReportDataSource10.Name = "dsTitle"
        ReportDataSource10.Value = Me.DtTitleBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "FreightUI.rptBillInvoiceTrackingDate.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(1001, 357)
        Me.ReportViewer2.TabIndex = 1
        '
        'UIBillInvoiceTracking
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1003, 450)
        Me.Controls.Add(Me.KryptonNavigator1)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Name = "UIBillInvoiceTracking"
        Me.Text = "Current Updates"
        CType(Me.DtInvoiceTrackingBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsTracking, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtDatesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtTitleBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtClientInvoiceListBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtTitleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage3.ResumeLayout(False)
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInvoiceTrackingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtClientInvoiceListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rvwrInitial As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnRefresh As ComponentFactory.Krypton.Toolkit.KryptonButton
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
    Friend WithEvents dsFreightBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsReportsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KryptonNavigator1 As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents KryptonPage3 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboBillStatus As Stimulsoft.Controls.StiComboBox
    Friend WithEvents dtInvoiceTrackingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsTracking As FreightUI.dsTracking
    Friend WithEvents DtInvoiceTrackingBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtDatesBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtTitleBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonPage1 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtClientInvoiceListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DAccounting As FreightUI.DAccounting
    Friend WithEvents DtClientInvoiceListBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents KryptonPage2 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
End Class
