<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIHREmployeeReports1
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
        Me.dtEmployeeDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsHr = New FreightUI.dsHr()
        Me.DtEmployeeBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsReports = New FreightUI.dsReports()
        Me.DtEmployeeDetailsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtProfessionalQualificationsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtLeaveNotTakenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtEmployeesOnLeaveBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.DtEmployeesGoingOnLeaveBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtLeaveTimeTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtDatesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtEmployeeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtLeaveTakenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtLeaveTimeTableBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtDatesBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.lvAppointment = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.dtpDateTo = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnOK = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.rptEmployeeDetails1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonPage3 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboEmployee = New Stimulsoft.Controls.StiComboBox()
        Me.rptPIF = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage4 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer4 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage5 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonLinkLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.ReportViewer5 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage6 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer6 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage7 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage8 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.rpvwrStaffListEmployDate = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dtEmployeesOnLeaveBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtpDateFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboDate1 = New Stimulsoft.Controls.StiComboBox()
        CType(Me.dtEmployeeDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsHr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtEmployeeBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtEmployeeDetailsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtProfessionalQualificationsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtLeaveNotTakenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtEmployeesOnLeaveBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtEmployeesGoingOnLeaveBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtLeaveTimeTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtDatesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtEmployeeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtLeaveTakenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtLeaveTimeTableBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtDatesBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage2.SuspendLayout()
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage1.SuspendLayout()
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage3.SuspendLayout()
        CType(Me.KryptonPage4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage4.SuspendLayout()
        CType(Me.KryptonPage5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage5.SuspendLayout()
        CType(Me.KryptonPage6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage6.SuspendLayout()
        CType(Me.KryptonPage7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage7.SuspendLayout()
        CType(Me.KryptonPage8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage8.SuspendLayout()
        CType(Me.dtEmployeesOnLeaveBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtEmployeeDetailsBindingSource
        '
        Me.dtEmployeeDetailsBindingSource.DataMember = "dtEmployeeDetails"
        Me.dtEmployeeDetailsBindingSource.DataSource = Me.dsHr
        '
        'dsHr
        '
        Me.dsHr.DataSetName = "dsHr"
        Me.dsHr.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtEmployeeBindingSource1
        '
        Me.DtEmployeeBindingSource1.DataMember = "dtEmployee"
        Me.DtEmployeeBindingSource1.DataSource = Me.dsReports
        '
        'dsReports
        '
        Me.dsReports.DataSetName = "dsReports"
        Me.dsReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtEmployeeDetailsBindingSource1
        '
        Me.DtEmployeeDetailsBindingSource1.DataMember = "dtEmployeeDetails"
        Me.DtEmployeeDetailsBindingSource1.DataSource = Me.dsHr
        '
        'DtProfessionalQualificationsBindingSource
        '
        Me.DtProfessionalQualificationsBindingSource.DataMember = "dtProfessionalQualifications"
        Me.DtProfessionalQualificationsBindingSource.DataSource = Me.dsHr
        '
        'dtLeaveNotTakenBindingSource
        '
        Me.dtLeaveNotTakenBindingSource.DataMember = "dtLeaveNotTaken"
        Me.dtLeaveNotTakenBindingSource.DataSource = Me.dsHr
        '
        'DtEmployeesOnLeaveBindingSource1
        '
        Me.DtEmployeesOnLeaveBindingSource1.DataMember = "dtEmployeesOnLeave"
        Me.DtEmployeesOnLeaveBindingSource1.DataSource = Me.dsHr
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
        'DtEmployeesGoingOnLeaveBindingSource
        '
        Me.DtEmployeesGoingOnLeaveBindingSource.DataMember = "dtEmployeesGoingOnLeave"
        Me.DtEmployeesGoingOnLeaveBindingSource.DataSource = Me.dsHr
        '
        'dtLeaveTimeTableBindingSource
        '
        Me.dtLeaveTimeTableBindingSource.DataMember = "dtLeaveTimeTable"
        Me.dtLeaveTimeTableBindingSource.DataSource = Me.dsHr
        '
        'DtDatesBindingSource1
        '
        Me.DtDatesBindingSource1.DataMember = "dtDates"
        Me.DtDatesBindingSource1.DataSource = Me.dsInvoice
        '
        'dtEmployeeBindingSource
        '
        Me.dtEmployeeBindingSource.DataMember = "dtEmployee"
        Me.dtEmployeeBindingSource.DataSource = Me.dsReports
        '
        'dtLeaveTakenBindingSource
        '
        Me.dtLeaveTakenBindingSource.DataMember = "dtLeaveTaken"
        Me.dtLeaveTakenBindingSource.DataSource = Me.dsHr
        '
        'DtLeaveTimeTableBindingSource1
        '
        Me.DtLeaveTimeTableBindingSource1.DataMember = "dtLeaveTimeTable"
        Me.DtLeaveTimeTableBindingSource1.DataSource = Me.dsHr
        '
        'DtDatesBindingSource2
        '
        Me.DtDatesBindingSource2.DataMember = "dtDates"
        Me.DtDatesBindingSource2.DataSource = Me.dsInvoice
        '
        'lvAppointment
        '
        Me.lvAppointment.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dtEmployeeDetail"
        ReportDataSource1.Value = Me.dtEmployeeDetailsBindingSource
        Me.lvAppointment.LocalReport.DataSources.Add(ReportDataSource1)
        Me.lvAppointment.LocalReport.ReportEmbeddedResource = "FreightUI.rptEmployeeDetails2.rdlc"
        Me.lvAppointment.Location = New System.Drawing.Point(0, 0)
        Me.lvAppointment.Name = "lvAppointment"
        Me.lvAppointment.Size = New System.Drawing.Size(1028, 438)
        Me.lvAppointment.TabIndex = 0
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'dtpDateTo
        '
        Me.dtpDateTo.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDateTo.CustomFormat = "dd MMM yyyy"
        Me.dtpDateTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateTo.Location = New System.Drawing.Point(560, 7)
        Me.dtpDateTo.Margin = New System.Windows.Forms.Padding(20, 3, 3, 3)
        Me.dtpDateTo.Name = "dtpDateTo"
        Me.dtpDateTo.Size = New System.Drawing.Size(122, 20)
        Me.dtpDateTo.TabIndex = 1
        Me.dtpDateTo.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(261, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Select Start Day:"
        Me.Label1.Visible = False
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(704, 3)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(110, 25)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Values.Text = "OK"
        Me.btnOK.Visible = False
        '
        'KryptonNavigator1
        '
        Me.KryptonNavigator1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KryptonNavigator1.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.KryptonNavigator1.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.KryptonNavigator1.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.KryptonNavigator1.Location = New System.Drawing.Point(0, 32)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarCheckButtonGroupOutside
        Me.KryptonNavigator1.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage2, Me.KryptonPage1, Me.KryptonPage3, Me.KryptonPage4, Me.KryptonPage5, Me.KryptonPage6, Me.KryptonPage7, Me.KryptonPage8})
        Me.KryptonNavigator1.SelectedIndex = 1
        Me.KryptonNavigator1.Size = New System.Drawing.Size(1030, 467)
        Me.KryptonNavigator1.TabIndex = 4
        Me.KryptonNavigator1.Text = "KryptonNavigator1"
        '
        'KryptonPage2
        '
        Me.KryptonPage2.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage2.Controls.Add(Me.rptEmployeeDetails1)
        Me.KryptonPage2.Flags = 65534
        Me.KryptonPage2.LastVisibleSet = True
        Me.KryptonPage2.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage2.Name = "KryptonPage2"
        Me.KryptonPage2.Size = New System.Drawing.Size(1028, 438)
        Me.KryptonPage2.Text = "EMPLOYEE DETAILS"
        Me.KryptonPage2.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage2.UniqueName = "C7D89A3C490E49FC16AE7575D916899E"
        '
        'rptEmployeeDetails1
        '
        Me.rptEmployeeDetails1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource2.Name = "DataSet1"
        ReportDataSource2.Value = Me.DtEmployeeBindingSource1
        Me.rptEmployeeDetails1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.rptEmployeeDetails1.LocalReport.ReportEmbeddedResource = "FreightUI.rptEmployeeDetails.rdlc"
        Me.rptEmployeeDetails1.Location = New System.Drawing.Point(-1, 0)
        Me.rptEmployeeDetails1.Name = "rptEmployeeDetails1"
        Me.rptEmployeeDetails1.Size = New System.Drawing.Size(1027, 439)
        Me.rptEmployeeDetails1.TabIndex = 1
        '
        'KryptonPage1
        '
        Me.KryptonPage1.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage1.Controls.Add(Me.lvAppointment)
        Me.KryptonPage1.Flags = 65534
        Me.KryptonPage1.LastVisibleSet = True
        Me.KryptonPage1.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage1.Name = "KryptonPage1"
        Me.KryptonPage1.Size = New System.Drawing.Size(1028, 438)
        Me.KryptonPage1.Text = "APPOINTMENT DETAILS"
        Me.KryptonPage1.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage1.UniqueName = "37E76483E3AA4842088B36327563FAC2"
        '
        'KryptonPage3
        '
        Me.KryptonPage3.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage3.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPage3.Controls.Add(Me.cboEmployee)
        Me.KryptonPage3.Controls.Add(Me.rptPIF)
        Me.KryptonPage3.Flags = 65534
        Me.KryptonPage3.LastVisibleSet = True
        Me.KryptonPage3.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage3.Name = "KryptonPage3"
        Me.KryptonPage3.Size = New System.Drawing.Size(1028, 438)
        Me.KryptonPage3.Text = "PIF"
        Me.KryptonPage3.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage3.UniqueName = "0630B786D4584865E69919E08041D2BF"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(13, 11)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(39, 20)
        Me.KryptonLabel3.TabIndex = 119
        Me.KryptonLabel3.Values.Text = "Date:"
        '
        'cboEmployee
        '
        Me.cboEmployee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEmployee.FormattingEnabled = True
        Me.cboEmployee.Location = New System.Drawing.Point(58, 10)
        Me.cboEmployee.Name = "cboEmployee"
        Me.cboEmployee.Size = New System.Drawing.Size(403, 21)
        Me.cboEmployee.TabIndex = 120
        '
        'rptPIF
        '
        Me.rptPIF.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource3.Name = "dtEmployees"
        ReportDataSource3.Value = Me.DtEmployeeDetailsBindingSource1
        ReportDataSource4.Name = "dtQualifications"
        ReportDataSource4.Value = Me.DtProfessionalQualificationsBindingSource
        Me.rptPIF.LocalReport.DataSources.Add(ReportDataSource3)
        Me.rptPIF.LocalReport.DataSources.Add(ReportDataSource4)
        Me.rptPIF.LocalReport.ReportEmbeddedResource = "FreightUI.rrptAnEmployeeDetail1.rdlc"
        Me.rptPIF.Location = New System.Drawing.Point(0, 37)
        Me.rptPIF.Name = "rptPIF"
        Me.rptPIF.Size = New System.Drawing.Size(1028, 401)
        Me.rptPIF.TabIndex = 0
        '
        'KryptonPage4
        '
        Me.KryptonPage4.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage4.Controls.Add(Me.ReportViewer4)
        Me.KryptonPage4.Flags = 65534
        Me.KryptonPage4.LastVisibleSet = True
        Me.KryptonPage4.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage4.Name = "KryptonPage4"
        Me.KryptonPage4.Size = New System.Drawing.Size(1028, 438)
        Me.KryptonPage4.Text = "Staff Not Gone on Leave"
        Me.KryptonPage4.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage4.UniqueName = "E05A2093848E4A09BFA59909E86EBFFC"
        Me.KryptonPage4.Visible = False
        '
        'ReportViewer4
        '
        Me.ReportViewer4.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource5.Name = "dtLeaveNotTaken"
        ReportDataSource5.Value = Me.dtLeaveNotTakenBindingSource
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer4.LocalReport.ReportEmbeddedResource = "FreightUI.rptEmployeeLeaveNotTaken.rdlc"
        Me.ReportViewer4.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer4.Name = "ReportViewer4"
        Me.ReportViewer4.Size = New System.Drawing.Size(1028, 438)
        Me.ReportViewer4.TabIndex = 0
        '
        'KryptonPage5
        '
        Me.KryptonPage5.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage5.Controls.Add(Me.KryptonLinkLabel1)
        Me.KryptonPage5.Controls.Add(Me.btnRefresh)
        Me.KryptonPage5.Controls.Add(Me.dtpTo)
        Me.KryptonPage5.Controls.Add(Me.dtpFrom)
        Me.KryptonPage5.Controls.Add(Me.Label14)
        Me.KryptonPage5.Controls.Add(Me.Label15)
        Me.KryptonPage5.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPage5.Controls.Add(Me.cboDate)
        Me.KryptonPage5.Controls.Add(Me.ReportViewer5)
        Me.KryptonPage5.Flags = 65534
        Me.KryptonPage5.LastVisibleSet = True
        Me.KryptonPage5.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage5.Name = "KryptonPage5"
        Me.KryptonPage5.Size = New System.Drawing.Size(1028, 438)
        Me.KryptonPage5.Text = "Staff On Leave"
        Me.KryptonPage5.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage5.UniqueName = "F2B4E0A4376B410B0488B1C125E39DBA"
        '
        'KryptonLinkLabel1
        '
        Me.KryptonLinkLabel1.Location = New System.Drawing.Point(7, 7)
        Me.KryptonLinkLabel1.Name = "KryptonLinkLabel1"
        Me.KryptonLinkLabel1.Size = New System.Drawing.Size(51, 20)
        Me.KryptonLinkLabel1.TabIndex = 5
        Me.KryptonLinkLabel1.Values.Text = "Refresh"
        Me.KryptonLinkLabel1.Visible = False
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(942, 5)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(67, 23)
        Me.btnRefresh.TabIndex = 133
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        Me.btnRefresh.Visible = False
        '
        'dtpTo
        '
        Me.dtpTo.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTo.Location = New System.Drawing.Point(790, 7)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(146, 20)
        Me.dtpTo.TabIndex = 131
        Me.dtpTo.Visible = False
        '
        'dtpFrom
        '
        Me.dtpFrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFrom.Location = New System.Drawing.Point(615, 11)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(130, 20)
        Me.dtpFrom.TabIndex = 132
        Me.dtpFrom.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(761, 11)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(23, 15)
        Me.Label14.TabIndex = 129
        Me.Label14.Text = "To:"
        Me.Label14.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(570, 10)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(39, 15)
        Me.Label15.TabIndex = 130
        Me.Label15.Text = "From:"
        Me.Label15.Visible = False
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(263, 8)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(39, 20)
        Me.KryptonLabel1.TabIndex = 5
        Me.KryptonLabel1.Values.Text = "Date:"
        Me.KryptonLabel1.Visible = False
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This week", "Last month", "This month", "Next month", "This month to date", "This year"})
        Me.cboDate.Location = New System.Drawing.Point(308, 7)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(223, 21)
        Me.cboDate.TabIndex = 116
        Me.cboDate.Visible = False
        '
        'ReportViewer5
        '
        Me.ReportViewer5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource6.Name = "dtEmployeesOnLeave"
        ReportDataSource6.Value = Me.DtEmployeesOnLeaveBindingSource1
        ReportDataSource7.Name = "dtDates"
        ReportDataSource7.Value = Me.dtDatesBindingSource
        ReportDataSource8.Name = "dtGoingOnLeave"
        ReportDataSource8.Value = Me.DtEmployeesGoingOnLeaveBindingSource
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer5.LocalReport.ReportEmbeddedResource = "FreightUI.rptEmployeesOnLeave.rdlc"
        Me.ReportViewer5.Location = New System.Drawing.Point(3, 37)
        Me.ReportViewer5.Name = "ReportViewer5"
        Me.ReportViewer5.Size = New System.Drawing.Size(1022, 399)
        Me.ReportViewer5.TabIndex = 0
        '
        'KryptonPage6
        '
        Me.KryptonPage6.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage6.Controls.Add(Me.ReportViewer6)
        Me.KryptonPage6.Flags = 65534
        Me.KryptonPage6.LastVisibleSet = True
        Me.KryptonPage6.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage6.Name = "KryptonPage6"
        Me.KryptonPage6.Size = New System.Drawing.Size(1028, 438)
        Me.KryptonPage6.Text = "Leave Time Table By Leave Type"
        Me.KryptonPage6.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage6.UniqueName = "1F4CB5BE110C42BDC1943D5ACE9E8A47"
        Me.KryptonPage6.Visible = False
        '
        'ReportViewer6
        '
        Me.ReportViewer6.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource9.Name = "DataSet1"
        ReportDataSource9.Value = Me.dtLeaveTimeTableBindingSource
        ReportDataSource10.Name = "dtDates"
        ReportDataSource10.Value = Me.DtDatesBindingSource1
        Me.ReportViewer6.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer6.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer6.LocalReport.ReportEmbeddedResource = "FreightUI.rptEmployeeLeaveTimeTableByLeaveType.rdlc"
        Me.ReportViewer6.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer6.Name = "ReportViewer6"
        Me.ReportViewer6.Size = New System.Drawing.Size(1028, 438)
        Me.ReportViewer6.TabIndex = 1
        '
        'KryptonPage7
        '
        Me.KryptonPage7.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage7.Controls.Add(Me.ReportViewer1)
        Me.KryptonPage7.Flags = 65534
        Me.KryptonPage7.LastVisibleSet = True
        Me.KryptonPage7.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage7.Name = "KryptonPage7"
        Me.KryptonPage7.Size = New System.Drawing.Size(1028, 438)
        Me.KryptonPage7.Text = "STAFF AGE REPORT"
        Me.KryptonPage7.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage7.UniqueName = "FE4BBB4A85C24B6E7FA118A88611D878"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource11.Name = "dtEmployeeDetail"
        ReportDataSource11.Value = Me.dtEmployeeDetailsBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource11)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptEmployeeDetailsAge1.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1028, 438)
        Me.ReportViewer1.TabIndex = 1
        '
        'KryptonPage8
        '
        Me.KryptonPage8.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage8.Controls.Add(Me.rpvwrStaffListEmployDate)
        Me.KryptonPage8.Flags = 65534
        Me.KryptonPage8.LastVisibleSet = True
        Me.KryptonPage8.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage8.Name = "KryptonPage8"
        Me.KryptonPage8.Size = New System.Drawing.Size(1028, 438)
        Me.KryptonPage8.Text = "STAFF LIST EMPLOY DATE"
        Me.KryptonPage8.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage8.UniqueName = "DD4C992A84E742F1A686C6BE2D2E711E"
        '
        'rpvwrStaffListEmployDate
        '
        Me.rpvwrStaffListEmployDate.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource12.Name = "dtEmployee"
        ReportDataSource12.Value = Me.dtEmployeeBindingSource
        Me.rpvwrStaffListEmployDate.LocalReport.DataSources.Add(ReportDataSource12)
        Me.rpvwrStaffListEmployDate.LocalReport.ReportEmbeddedResource = "FreightUI.rptEmployeeList.rdlc"
        Me.rpvwrStaffListEmployDate.Location = New System.Drawing.Point(0, 0)
        Me.rpvwrStaffListEmployDate.Name = "rpvwrStaffListEmployDate"
        Me.rpvwrStaffListEmployDate.Size = New System.Drawing.Size(1028, 438)
        Me.rpvwrStaffListEmployDate.TabIndex = 2
        '
        'dtEmployeesOnLeaveBindingSource
        '
        Me.dtEmployeesOnLeaveBindingSource.DataMember = "dtEmployeesOnLeave"
        Me.dtEmployeesOnLeaveBindingSource.DataSource = Me.dsHr
        '
        'dtpDateFrom
        '
        Me.dtpDateFrom.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDateFrom.CustomFormat = "dd MMM yyyy"
        Me.dtpDateFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateFrom.Location = New System.Drawing.Point(354, 7)
        Me.dtpDateFrom.Margin = New System.Windows.Forms.Padding(20, 3, 3, 3)
        Me.dtpDateFrom.Name = "dtpDateFrom"
        Me.dtpDateFrom.Size = New System.Drawing.Size(108, 20)
        Me.dtpDateFrom.TabIndex = 5
        Me.dtpDateFrom.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(468, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Select End Day:"
        Me.Label2.Visible = False
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(1, 6)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(39, 20)
        Me.KryptonLabel2.TabIndex = 117
        Me.KryptonLabel2.Values.Text = "Date:"
        Me.KryptonLabel2.Visible = False
        '
        'cboDate1
        '
        Me.cboDate1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate1.FormattingEnabled = True
        Me.cboDate1.Items.AddRange(New Object() {"Today", "Yesterday", "This week", "Last month", "This month", "Next month", "This month to date", "This year"})
        Me.cboDate1.Location = New System.Drawing.Point(46, 5)
        Me.cboDate1.Name = "cboDate1"
        Me.cboDate1.Size = New System.Drawing.Size(209, 21)
        Me.cboDate1.TabIndex = 118
        Me.cboDate1.Visible = False
        '
        'UIHREmployeeReports1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1030, 499)
        Me.Controls.Add(Me.KryptonLabel2)
        Me.Controls.Add(Me.cboDate1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dtpDateFrom)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.KryptonNavigator1)
        Me.Controls.Add(Me.dtpDateTo)
        Me.Controls.Add(Me.btnOK)
        Me.Name = "UIHREmployeeReports1"
        Me.Text = "Employee Reports"
        CType(Me.dtEmployeeDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsHr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtEmployeeBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtEmployeeDetailsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtProfessionalQualificationsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtLeaveNotTakenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtEmployeesOnLeaveBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtEmployeesGoingOnLeaveBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtLeaveTimeTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtDatesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtEmployeeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtLeaveTakenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtLeaveTimeTableBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtDatesBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage2.ResumeLayout(False)
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage3.ResumeLayout(False)
        Me.KryptonPage3.PerformLayout()
        CType(Me.KryptonPage4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage4.ResumeLayout(False)
        CType(Me.KryptonPage5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage5.ResumeLayout(False)
        Me.KryptonPage5.PerformLayout()
        CType(Me.KryptonPage6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage6.ResumeLayout(False)
        CType(Me.KryptonPage7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage7.ResumeLayout(False)
        CType(Me.KryptonPage8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage8.ResumeLayout(False)
        CType(Me.dtEmployeesOnLeaveBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lvAppointment As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtLeaveTimeTableBindingSource As BindingSource
    Friend WithEvents dsHr As FreightUI.dsHr
    Friend WithEvents DtLeaveTimeTableBindingSource1 As BindingSource
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents dtpDateTo As DateTimePicker
    Friend WithEvents Label1 As Label
    Friend WithEvents btnOK As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonNavigator1 As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents KryptonPage1 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonPage2 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents rptEmployeeDetails1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtEmployeeBindingSource As BindingSource
    Friend WithEvents dsReports As FreightUI.dsReports
    Friend WithEvents DtEmployeeBindingSource1 As BindingSource
    Friend WithEvents KryptonPage3 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonPage4 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents rptPIF As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtLeaveTakenBindingSource As BindingSource
    Friend WithEvents ReportViewer4 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtLeaveNotTakenBindingSource As BindingSource
    Friend WithEvents KryptonPage5 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer5 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtEmployeesOnLeaveBindingSource As BindingSource
    Friend WithEvents dtDatesBindingSource As BindingSource
    Friend WithEvents dsInvoice As FreightUI.dsInvoice
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents DtEmployeesOnLeaveBindingSource1 As BindingSource
    Friend WithEvents DtEmployeesGoingOnLeaveBindingSource As BindingSource
    Friend WithEvents KryptonLinkLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents btnRefresh As Button
    Friend WithEvents dtpTo As DateTimePicker
    Friend WithEvents dtpFrom As DateTimePicker
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents KryptonPage6 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer6 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtpDateFrom As DateTimePicker
    Friend WithEvents Label2 As Label
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboDate1 As Stimulsoft.Controls.StiComboBox
    Friend WithEvents DtDatesBindingSource1 As BindingSource
    Friend WithEvents DtDatesBindingSource2 As BindingSource
    Friend WithEvents dtEmployeeDetailsBindingSource As BindingSource
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboEmployee As Stimulsoft.Controls.StiComboBox
    Friend WithEvents DtEmployeeDetailsBindingSource1 As BindingSource
    Friend WithEvents DtProfessionalQualificationsBindingSource As BindingSource
    Friend WithEvents KryptonPage7 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents KryptonPage8 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents rpvwrStaffListEmployDate As Microsoft.Reporting.WinForms.ReportViewer
End Class
