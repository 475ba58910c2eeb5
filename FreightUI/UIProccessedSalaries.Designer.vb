<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIProccessedSalaries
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIProccessedSalaries))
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
        Me.dtProcessedSalariesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsPayRollStuff = New FreightUI.dsPayRollStuff()
        Me.dtSalaryDateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtProcessedBankSalariesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtProcessedByBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtSalariesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCompanyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtProcessedBankSalariesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsPayRollStuffBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtSalariesBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtSalariesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsProcessPayments = New System.Windows.Forms.ToolStripButton()
        Me.tsApprove = New System.Windows.Forms.ToolStripButton()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.KryptonPage4 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer4 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage3 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage5 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer5 = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.dtProcessedSalariesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsPayRollStuff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSalaryDateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtProcessedBankSalariesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtProcessedByBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSalariesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCompanyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtProcessedBankSalariesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsPayRollStuffBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtSalariesBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtSalariesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.KryptonPage4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage4.SuspendLayout()
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage1.SuspendLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage2.SuspendLayout()
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage3.SuspendLayout()
        CType(Me.KryptonPage5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage5.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtProcessedSalariesBindingSource
        '
        Me.dtProcessedSalariesBindingSource.DataMember = "dtProcessedSalaries"
        Me.dtProcessedSalariesBindingSource.DataSource = Me.dsPayRollStuff
        '
        'dsPayRollStuff
        '
        Me.dsPayRollStuff.DataSetName = "dsPayRollStuff"
        Me.dsPayRollStuff.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtSalaryDateBindingSource
        '
        Me.dtSalaryDateBindingSource.DataMember = "dtSalaryDate"
        Me.dtSalaryDateBindingSource.DataSource = Me.dsPayRollStuff
        '
        'dtCompanyBindingSource
        '
        Me.dtCompanyBindingSource.DataMember = "dtCompany"
        Me.dtCompanyBindingSource.DataSource = Me.dsPayRollStuff
        '
        'dtProcessedBankSalariesBindingSource
        '
        Me.dtProcessedBankSalariesBindingSource.DataMember = "dtProcessedBankSalaries"
        Me.dtProcessedBankSalariesBindingSource.DataSource = Me.dsPayRollStuff
        '
        'dtProcessedByBindingSource
        '
        Me.dtProcessedByBindingSource.DataMember = "dtProcessedBy"
        Me.dtProcessedByBindingSource.DataSource = Me.dsPayRollStuff
        '
        'dtSalariesBindingSource
        '
        Me.dtSalariesBindingSource.DataMember = "dtSalaries"
        Me.dtSalariesBindingSource.DataSource = Me.dsPayRollStuff
        '
        'DtCompanyBindingSource1
        '
        Me.DtCompanyBindingSource1.DataMember = "dtCompany"
        Me.DtCompanyBindingSource1.DataSource = Me.dsPayRollStuff
        '
        'DtProcessedBankSalariesBindingSource1
        '
        Me.DtProcessedBankSalariesBindingSource1.DataMember = "dtProcessedBankSalaries"
        Me.DtProcessedBankSalariesBindingSource1.DataSource = Me.dsPayRollStuff
        '
        'dsPayRollStuffBindingSource
        '
        Me.dsPayRollStuffBindingSource.DataMember = "dsPayRollStuff"
        '
        'DtSalariesBindingSource2
        '
        Me.DtSalariesBindingSource2.DataMember = "dtSalaries"
        Me.DtSalariesBindingSource2.DataSource = Me.dsPayRollStuff
        '
        'dtCurrencyBindingSource
        '
        Me.dtCurrencyBindingSource.DataMember = "dtCurrency"
        Me.dtCurrencyBindingSource.DataSource = Me.dsPayRollStuff
        '
        'DtSalariesBindingSource1
        '
        Me.DtSalariesBindingSource1.DataMember = "dtSalaries"
        Me.DtSalariesBindingSource1.DataSource = Me.dsPayRollStuff
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsProcessPayments, Me.tsApprove})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 45)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(753, 25)
        Me.ToolStrip1.TabIndex = 5
        Me.ToolStrip1.Text = "Add Bill"
        Me.ToolStrip1.Visible = False
        '
        'tsProcessPayments
        '
        Me.tsProcessPayments.Image = CType(resources.GetObject("tsProcessPayments.Image"), System.Drawing.Image)
        Me.tsProcessPayments.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsProcessPayments.Name = "tsProcessPayments"
        Me.tsProcessPayments.Size = New System.Drawing.Size(122, 22)
        Me.tsProcessPayments.Text = "Process Payments"
        '
        'tsApprove
        '
        Me.tsApprove.Image = CType(resources.GetObject("tsApprove.Image"), System.Drawing.Image)
        Me.tsApprove.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsApprove.Name = "tsApprove"
        Me.tsApprove.Size = New System.Drawing.Size(114, 22)
        Me.tsApprove.Text = "Approve Salaries"
        Me.tsApprove.Visible = False
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.btnRefresh)
        Me.KryptonPanel1.Controls.Add(Me.dtpDate)
        Me.KryptonPanel1.Controls.Add(Me.Label1)
        Me.KryptonPanel1.Controls.Add(Me.cboDate)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.KryptonPanel1.Size = New System.Drawing.Size(753, 45)
        Me.KryptonPanel1.TabIndex = 4
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(451, 16)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(67, 23)
        Me.btnRefresh.TabIndex = 3
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'dtpDate
        '
        Me.dtpDate.CustomFormat = "MMMM yyyy"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate.Location = New System.Drawing.Point(242, 16)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(180, 20)
        Me.dtpDate.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Dates:"
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"Next month", "This month", "Last month"})
        Me.cboDate.Location = New System.Drawing.Point(56, 16)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(167, 21)
        Me.cboDate.TabIndex = 0
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dsPayRollStuff_dtProcessedSalaries"
        ReportDataSource1.Value = Me.dtProcessedSalariesBindingSource
        ReportDataSource2.Name = "dsPayRollStuff_dtSalaryDate"
        ReportDataSource2.Value = Me.dtSalaryDateBindingSource
        ReportDataSource3.Name = "dsPayRollStuff_dtCompany"
        ReportDataSource3.Value = Me.dtCompanyBindingSource
        ReportDataSource4.Name = "dsPayRollStuff_dtProcessedBankSalaries"
        ReportDataSource4.Value = Me.dtProcessedBankSalariesBindingSource
        ReportDataSource5.Name = "dsPayRollStuff_dtProcessedBy"
        ReportDataSource5.Value = Me.dtProcessedByBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptProcessedSalaries.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(753, 394)
        Me.ReportViewer1.TabIndex = 6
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
        Me.KryptonNavigator1.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.KryptonNavigator1.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.KryptonNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonNavigator1.Location = New System.Drawing.Point(0, 45)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage4, Me.KryptonPage1, Me.KryptonPage2, Me.KryptonPage3, Me.KryptonPage5})
        Me.KryptonNavigator1.SelectedIndex = 1
        Me.KryptonNavigator1.Size = New System.Drawing.Size(753, 424)
        Me.KryptonNavigator1.TabIndex = 7
        Me.KryptonNavigator1.Text = "KryptonNavigator1"
        '
        'KryptonPage4
        '
        Me.KryptonPage4.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage4.Controls.Add(Me.ReportViewer4)
        Me.KryptonPage4.Flags = 65534
        Me.KryptonPage4.LastVisibleSet = True
        Me.KryptonPage4.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage4.Name = "KryptonPage4"
        Me.KryptonPage4.Size = New System.Drawing.Size(751, 397)
        Me.KryptonPage4.Text = "Proccessed Salaries"
        Me.KryptonPage4.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage4.UniqueName = "281BDED9BD944F2109A9FEDEBFDA14E5"
        '
        'ReportViewer4
        '
        Me.ReportViewer4.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource6.Name = "dsOtherExpenses_dtSalaries"
        ReportDataSource6.Value = Me.dtSalariesBindingSource
        ReportDataSource7.Name = "dtCompany"
        ReportDataSource7.Value = Me.DtCompanyBindingSource1
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer4.LocalReport.ReportEmbeddedResource = "FreightUI.rptPayrollSalariesCompany.rdlc"
        Me.ReportViewer4.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer4.Name = "ReportViewer4"
        Me.ReportViewer4.Size = New System.Drawing.Size(751, 397)
        Me.ReportViewer4.TabIndex = 1
        '
        'KryptonPage1
        '
        Me.KryptonPage1.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage1.Controls.Add(Me.ReportViewer1)
        Me.KryptonPage1.Flags = 65534
        Me.KryptonPage1.LastVisibleSet = True
        Me.KryptonPage1.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage1.Name = "KryptonPage1"
        Me.KryptonPage1.Size = New System.Drawing.Size(751, 397)
        Me.KryptonPage1.Text = "Proccessed Report"
        Me.KryptonPage1.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage1.UniqueName = "B681DE3A89244927D3AA48CE4E20086A"
        '
        'KryptonPage2
        '
        Me.KryptonPage2.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage2.Controls.Add(Me.ReportViewer2)
        Me.KryptonPage2.Flags = 65534
        Me.KryptonPage2.LastVisibleSet = True
        Me.KryptonPage2.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage2.Name = "KryptonPage2"
        Me.KryptonPage2.Size = New System.Drawing.Size(751, 397)
        Me.KryptonPage2.Text = "Bank Minus Allowances"
        Me.KryptonPage2.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage2.UniqueName = "44B1025CB0B54C770A8E322FB7D01519"
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource8.Name = "dsPayRollStuff_dtProcessedSalaries"
        ReportDataSource8.Value = Me.dtProcessedSalariesBindingSource
        ReportDataSource9.Name = "dsPayRollStuff_dtSalaryDate"
        ReportDataSource9.Value = Me.dtSalaryDateBindingSource
        ReportDataSource10.Name = "dsPayRollStuff_dtCompany"
        ReportDataSource10.Value = Me.dtCompanyBindingSource
        ReportDataSource11.Name = "dsPayRollStuff_dtProcessedBankSalaries"
        ReportDataSource11.Value = Me.DtProcessedBankSalariesBindingSource1
        ReportDataSource12.Name = "dsPayRollStuff_dtProcessedBy"
        ReportDataSource12.Value = Me.dtProcessedByBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource11)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource12)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "FreightUI.rptBankMinusAllowance.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(751, 397)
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
        Me.KryptonPage3.Size = New System.Drawing.Size(751, 397)
        Me.KryptonPage3.Text = "Bank Allowances"
        Me.KryptonPage3.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage3.UniqueName = "46C0E96199F4464A048FCE7C5EC78435"
        '
        'ReportViewer3
        '
        Me.ReportViewer3.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource13.Name = "dsPayRollStuff_dtProcessedSalaries"
        ReportDataSource13.Value = Me.dtProcessedSalariesBindingSource
        ReportDataSource14.Name = "dsPayRollStuff_dtSalaryDate"
        ReportDataSource14.Value = Me.dtSalaryDateBindingSource
        ReportDataSource15.Name = "dsPayRollStuff_dtCompany"
        ReportDataSource15.Value = Me.dtCompanyBindingSource
        ReportDataSource16.Name = "dsPayRollStuff_dtProcessedBankSalaries"
        ReportDataSource16.Value = Me.dtProcessedBankSalariesBindingSource
        ReportDataSource17.Name = "dsPayRollStuff_dtProcessedBy"
        ReportDataSource17.Value = Me.dtProcessedByBindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource13)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource14)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource15)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource16)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource17)
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "FreightUI.rptBankAllowance.rdlc"
        Me.ReportViewer3.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.Size = New System.Drawing.Size(751, 397)
        Me.ReportViewer3.TabIndex = 0
        '
        'KryptonPage5
        '
        Me.KryptonPage5.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage5.Controls.Add(Me.ReportViewer5)
        Me.KryptonPage5.Flags = 65534
        Me.KryptonPage5.LastVisibleSet = True
        Me.KryptonPage5.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage5.Name = "KryptonPage5"
        Me.KryptonPage5.Size = New System.Drawing.Size(751, 397)
        Me.KryptonPage5.Text = "SALARY RPT-No Extras"
        Me.KryptonPage5.ToolTipTitle = "No allowance, No loan , No Salary Advance"
        Me.KryptonPage5.UniqueName = "A1AE6AE69AD14F2DBCA84EAB623F677E"
        '
        'ReportViewer5
        '
        Me.ReportViewer5.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource18.Name = "dsPayrollStuff_dtSalaries"
        ReportDataSource18.Value = Me.DtSalariesBindingSource2
        ReportDataSource19.Name = "dtCompany"
        ReportDataSource19.Value = Me.dtCompanyBindingSource
        ReportDataSource20.Name = "dtCurrency"
        ReportDataSource20.Value = Me.dtCurrencyBindingSource
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource18)
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource19)
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource20)
        Me.ReportViewer5.LocalReport.ReportEmbeddedResource = "FreightUI.rptPayrollSalariesSimple.rdlc"
        Me.ReportViewer5.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer5.Name = "ReportViewer5"
        Me.ReportViewer5.Size = New System.Drawing.Size(751, 397)
        Me.ReportViewer5.TabIndex = 1
        '
        'UIProccessedSalaries
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(753, 469)
        Me.Controls.Add(Me.KryptonNavigator1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Name = "UIProccessedSalaries"
        Me.Text = "Proccessed Salaries"
        CType(Me.dtProcessedSalariesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsPayRollStuff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSalaryDateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtProcessedBankSalariesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtProcessedByBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSalariesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCompanyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtProcessedBankSalariesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsPayRollStuffBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtSalariesBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtSalariesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.KryptonPage4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage4.ResumeLayout(False)
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage2.ResumeLayout(False)
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage3.ResumeLayout(False)
        CType(Me.KryptonPage5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage5.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsProcessPayments As System.Windows.Forms.ToolStripButton
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtProcessedSalariesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsPayRollStuff As FreightUI.dsPayRollStuff
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents dtSalaryDateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtCompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtProcessedBankSalariesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtProcessedByBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tsApprove As System.Windows.Forms.ToolStripButton
    Friend WithEvents KryptonNavigator1 As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents KryptonPage1 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonPage2 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DtProcessedBankSalariesBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents KryptonPage3 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer3 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dsPayRollStuffBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KryptonPage4 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer4 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtSalariesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtCompanyBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents KryptonPage5 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer5 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtCurrencyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtSalariesBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtSalariesBindingSource2 As System.Windows.Forms.BindingSource
End Class
