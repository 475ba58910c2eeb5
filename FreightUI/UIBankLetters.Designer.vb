<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIBankLetters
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
        Me.DtBankDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsPayRollStuff = New FreightUI.dsPayRollStuff()
        Me.dtCompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtAllowanceLetterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtFinanceManagerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtGeneralManagerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtSalaryLetterBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtLetterUserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsReports = New FreightUI.dsReports()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboAllowance = New Stimulsoft.Controls.StiComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cboEmpBank = New Stimulsoft.Controls.StiComboBox()
        Me.rptVwAllowance = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpSalaryDate = New System.Windows.Forms.DateTimePicker()
        Me.btnLetter = New System.Windows.Forms.Button()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.krpageSalaryLetter = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.rptVwSalary = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.dtBankLetterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtSalaryDateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtBankBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtSalaryLetterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboSignature1 = New Stimulsoft.Controls.StiComboBox()
        Me.cboSignature2 = New Stimulsoft.Controls.StiComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lnkRefreshSignature2 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        CType(Me.DtBankDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsPayRollStuff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtAllowanceLetterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtFinanceManagerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtGeneralManagerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtSalaryLetterBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtLetterUserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.krpageSalaryLetter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krpageSalaryLetter.SuspendLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage1.SuspendLayout()
        CType(Me.dtBankLetterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSalaryDateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBankBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSalaryLetterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DtBankDetailsBindingSource
        '
        Me.DtBankDetailsBindingSource.DataMember = "dtBankDetails"
        Me.DtBankDetailsBindingSource.DataSource = Me.dsPayRollStuff
        '
        'dsPayRollStuff
        '
        Me.dsPayRollStuff.DataSetName = "dsPayRollStuff"
        Me.dsPayRollStuff.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtCompanyBindingSource
        '
        Me.dtCompanyBindingSource.DataMember = "dtCompany"
        Me.dtCompanyBindingSource.DataSource = Me.dsPayRollStuff
        '
        'DtAllowanceLetterBindingSource
        '
        Me.DtAllowanceLetterBindingSource.DataMember = "dtAllowanceLetter"
        Me.DtAllowanceLetterBindingSource.DataSource = Me.dsPayRollStuff
        '
        'DtFinanceManagerBindingSource
        '
        Me.DtFinanceManagerBindingSource.DataMember = "dtFinanceManager"
        Me.DtFinanceManagerBindingSource.DataSource = Me.dsPayRollStuff
        '
        'DtGeneralManagerBindingSource
        '
        Me.DtGeneralManagerBindingSource.DataMember = "dtGeneralManager"
        Me.DtGeneralManagerBindingSource.DataSource = Me.dsPayRollStuff
        '
        'DtCurrencyBindingSource
        '
        Me.DtCurrencyBindingSource.DataMember = "dtCurrency"
        Me.DtCurrencyBindingSource.DataSource = Me.dsPayRollStuff
        '
        'DtDatesBindingSource
        '
        Me.DtDatesBindingSource.DataMember = "dtDates"
        Me.DtDatesBindingSource.DataSource = Me.dsPayRollStuff
        '
        'DtSalaryLetterBindingSource1
        '
        Me.DtSalaryLetterBindingSource1.DataMember = "dtSalaryLetter"
        Me.DtSalaryLetterBindingSource1.DataSource = Me.dsPayRollStuff
        '
        'dtLetterUserBindingSource
        '
        Me.dtLetterUserBindingSource.DataMember = "dtLetterUser"
        Me.dtLetterUserBindingSource.DataSource = Me.dsReports
        '
        'dsReports
        '
        Me.dsReports.DataSetName = "dsReports"
        Me.dsReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(354, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 15)
        Me.Label1.TabIndex = 93
        Me.Label1.Text = "Allowance:"
        '
        'cboAllowance
        '
        Me.cboAllowance.DisplayMember = "Cash"
        Me.cboAllowance.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAllowance.FormattingEnabled = True
        Me.cboAllowance.Location = New System.Drawing.Point(426, 32)
        Me.cboAllowance.Name = "cboAllowance"
        Me.cboAllowance.Size = New System.Drawing.Size(194, 21)
        Me.cboAllowance.TabIndex = 94
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(7, 34)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(101, 15)
        Me.Label7.TabIndex = 51
        Me.Label7.Text = "Bank to pay from:"
        '
        'cboEmpBank
        '
        Me.cboEmpBank.DisplayMember = "Cash"
        Me.cboEmpBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEmpBank.FormattingEnabled = True
        Me.cboEmpBank.Location = New System.Drawing.Point(114, 32)
        Me.cboEmpBank.Name = "cboEmpBank"
        Me.cboEmpBank.Size = New System.Drawing.Size(220, 21)
        Me.cboEmpBank.TabIndex = 85
        '
        'rptVwAllowance
        '
        Me.rptVwAllowance.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsPayRollStuff_dtBankDetails"
        ReportDataSource1.Value = Me.DtBankDetailsBindingSource
        ReportDataSource2.Name = "dsPayRollStuff_dtCompany"
        ReportDataSource2.Value = Me.dtCompanyBindingSource
        ReportDataSource3.Name = "dtAllowanceTotal"
        ReportDataSource3.Value = Me.DtAllowanceLetterBindingSource
        ReportDataSource4.Name = "dtFinManager"
        ReportDataSource4.Value = Me.DtFinanceManagerBindingSource
        ReportDataSource5.Name = "dtGenManager"
        ReportDataSource5.Value = Me.DtGeneralManagerBindingSource
        ReportDataSource6.Name = "dtCurrency"
        ReportDataSource6.Value = Me.DtCurrencyBindingSource
        ReportDataSource7.Name = "dtDates"
        ReportDataSource7.Value = Me.DtDatesBindingSource
        Me.rptVwAllowance.LocalReport.DataSources.Add(ReportDataSource1)
        Me.rptVwAllowance.LocalReport.DataSources.Add(ReportDataSource2)
        Me.rptVwAllowance.LocalReport.DataSources.Add(ReportDataSource3)
        Me.rptVwAllowance.LocalReport.DataSources.Add(ReportDataSource4)
        Me.rptVwAllowance.LocalReport.DataSources.Add(ReportDataSource5)
        Me.rptVwAllowance.LocalReport.DataSources.Add(ReportDataSource6)
        Me.rptVwAllowance.LocalReport.DataSources.Add(ReportDataSource7)
        Me.rptVwAllowance.LocalReport.ReportEmbeddedResource = "FreightUI.rptBankLetter.rdlc"
        Me.rptVwAllowance.Location = New System.Drawing.Point(0, 0)
        Me.rptVwAllowance.Name = "rptVwAllowance"
        Me.rptVwAllowance.Size = New System.Drawing.Size(939, 398)
        Me.rptVwAllowance.TabIndex = 1
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.lnkRefreshSignature2)
        Me.KryptonPanel1.Controls.Add(Me.cboSignature2)
        Me.KryptonPanel1.Controls.Add(Me.Label5)
        Me.KryptonPanel1.Controls.Add(Me.Label3)
        Me.KryptonPanel1.Controls.Add(Me.cboSignature1)
        Me.KryptonPanel1.Controls.Add(Me.dtpDate)
        Me.KryptonPanel1.Controls.Add(Me.Label4)
        Me.KryptonPanel1.Controls.Add(Me.Label2)
        Me.KryptonPanel1.Controls.Add(Me.Label1)
        Me.KryptonPanel1.Controls.Add(Me.cboAllowance)
        Me.KryptonPanel1.Controls.Add(Me.dtpSalaryDate)
        Me.KryptonPanel1.Controls.Add(Me.btnLetter)
        Me.KryptonPanel1.Controls.Add(Me.cboEmpBank)
        Me.KryptonPanel1.Controls.Add(Me.Label7)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(1009, 60)
        Me.KryptonPanel1.TabIndex = 0
        '
        'dtpDate
        '
        Me.dtpDate.Location = New System.Drawing.Point(426, 7)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(194, 20)
        Me.dtpDate.TabIndex = 97
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(5, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(150, 13)
        Me.Label4.TabIndex = 96
        Me.Label4.Text = "Salary Date (Month and Year):"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(384, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 15)
        Me.Label2.TabIndex = 93
        Me.Label2.Text = "Date:"
        '
        'dtpSalaryDate
        '
        Me.dtpSalaryDate.CustomFormat = "MMMM  yyyy"
        Me.dtpSalaryDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSalaryDate.Location = New System.Drawing.Point(161, 3)
        Me.dtpSalaryDate.Name = "dtpSalaryDate"
        Me.dtpSalaryDate.Size = New System.Drawing.Size(133, 20)
        Me.dtpSalaryDate.TabIndex = 95
        '
        'btnLetter
        '
        Me.btnLetter.Location = New System.Drawing.Point(937, 3)
        Me.btnLetter.Name = "btnLetter"
        Me.btnLetter.Size = New System.Drawing.Size(69, 50)
        Me.btnLetter.TabIndex = 52
        Me.btnLetter.Text = "REPORT"
        Me.btnLetter.UseVisualStyleBackColor = True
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
        Me.KryptonNavigator1.Location = New System.Drawing.Point(2, 67)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.krpageSalaryLetter, Me.KryptonPage2, Me.KryptonPage1})
        Me.KryptonNavigator1.SelectedIndex = 0
        Me.KryptonNavigator1.Size = New System.Drawing.Size(1005, 425)
        Me.KryptonNavigator1.TabIndex = 2
        Me.KryptonNavigator1.Text = "KryptonNavigator1"
        '
        'krpageSalaryLetter
        '
        Me.krpageSalaryLetter.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krpageSalaryLetter.Controls.Add(Me.rptVwSalary)
        Me.krpageSalaryLetter.Flags = 65534
        Me.krpageSalaryLetter.LastVisibleSet = True
        Me.krpageSalaryLetter.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krpageSalaryLetter.Name = "krpageSalaryLetter"
        Me.krpageSalaryLetter.Size = New System.Drawing.Size(1003, 398)
        Me.krpageSalaryLetter.Text = "SALARY LETTER"
        Me.krpageSalaryLetter.ToolTipTitle = "Page ToolTip"
        Me.krpageSalaryLetter.UniqueName = "C73223B34904442E48B412538C6C2936"
        '
        'rptVwSalary
        '
        Me.rptVwSalary.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource8.Name = "dsPayRollStuff_dtBankDetails"
        ReportDataSource8.Value = Me.DtBankDetailsBindingSource
        ReportDataSource9.Name = "dsPayRollStuff_dtCompany"
        ReportDataSource9.Value = Me.dtCompanyBindingSource
        ReportDataSource10.Name = "dtSalaryTotal"
        ReportDataSource10.Value = Me.DtSalaryLetterBindingSource1
        ReportDataSource11.Name = "dtFinManager"
        ReportDataSource11.Value = Me.DtFinanceManagerBindingSource
        ReportDataSource12.Name = "dtGenManager"
        ReportDataSource12.Value = Me.DtGeneralManagerBindingSource
        ReportDataSource13.Name = "dtCurrency"
        ReportDataSource13.Value = Me.DtCurrencyBindingSource
        ReportDataSource14.Name = "dtDates"
        ReportDataSource14.Value = Me.DtDatesBindingSource
        Me.rptVwSalary.LocalReport.DataSources.Add(ReportDataSource8)
        Me.rptVwSalary.LocalReport.DataSources.Add(ReportDataSource9)
        Me.rptVwSalary.LocalReport.DataSources.Add(ReportDataSource10)
        Me.rptVwSalary.LocalReport.DataSources.Add(ReportDataSource11)
        Me.rptVwSalary.LocalReport.DataSources.Add(ReportDataSource12)
        Me.rptVwSalary.LocalReport.DataSources.Add(ReportDataSource13)
        Me.rptVwSalary.LocalReport.DataSources.Add(ReportDataSource14)
        Me.rptVwSalary.LocalReport.ReportEmbeddedResource = "FreightUI.rptBankSalaryLetter.rdlc"
        Me.rptVwSalary.Location = New System.Drawing.Point(0, 0)
        Me.rptVwSalary.Name = "rptVwSalary"
        Me.rptVwSalary.Size = New System.Drawing.Size(1003, 398)
        Me.rptVwSalary.TabIndex = 2
        '
        'KryptonPage2
        '
        Me.KryptonPage2.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage2.Flags = 65534
        Me.KryptonPage2.LastVisibleSet = True
        Me.KryptonPage2.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage2.Name = "KryptonPage2"
        Me.KryptonPage2.Size = New System.Drawing.Size(939, 398)
        Me.KryptonPage2.Text = "SALARY ONLY LETTER"
        Me.KryptonPage2.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage2.UniqueName = "74A091F339324D7AE88E1AB75A96F064"
        Me.KryptonPage2.Visible = False
        '
        'KryptonPage1
        '
        Me.KryptonPage1.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage1.Controls.Add(Me.rptVwAllowance)
        Me.KryptonPage1.Flags = 65534
        Me.KryptonPage1.LastVisibleSet = True
        Me.KryptonPage1.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage1.Name = "KryptonPage1"
        Me.KryptonPage1.Size = New System.Drawing.Size(939, 398)
        Me.KryptonPage1.Text = "ALLOWANCE LETTER"
        Me.KryptonPage1.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage1.UniqueName = "243DC4AF4105459228A228ACA8892DCA"
        '
        'dtBankLetterBindingSource
        '
        Me.dtBankLetterBindingSource.DataMember = "dtBankLetter"
        Me.dtBankLetterBindingSource.DataSource = Me.dsPayRollStuff
        '
        'dtSalaryDateBindingSource
        '
        Me.dtSalaryDateBindingSource.DataMember = "dtSalaryDate"
        Me.dtSalaryDateBindingSource.DataSource = Me.dsPayRollStuff
        '
        'dtBankBindingSource
        '
        Me.dtBankBindingSource.DataMember = "dtBank"
        Me.dtBankBindingSource.DataSource = Me.dsPayRollStuff
        '
        'dtSalaryLetterBindingSource
        '
        Me.dtSalaryLetterBindingSource.DataMember = "dtSalaryLetter"
        Me.dtSalaryLetterBindingSource.DataSource = Me.dsPayRollStuff
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(645, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 15)
        Me.Label3.TabIndex = 98
        Me.Label3.Text = "Signature 1:"
        '
        'cboSignature1
        '
        Me.cboSignature1.DisplayMember = "Cash"
        Me.cboSignature1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSignature1.FormattingEnabled = True
        Me.cboSignature1.Location = New System.Drawing.Point(721, 5)
        Me.cboSignature1.Name = "cboSignature1"
        Me.cboSignature1.Size = New System.Drawing.Size(194, 21)
        Me.cboSignature1.TabIndex = 99
        '
        'cboSignature2
        '
        Me.cboSignature2.DisplayMember = "Cash"
        Me.cboSignature2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSignature2.FormattingEnabled = True
        Me.cboSignature2.Location = New System.Drawing.Point(721, 32)
        Me.cboSignature2.Name = "cboSignature2"
        Me.cboSignature2.Size = New System.Drawing.Size(194, 21)
        Me.cboSignature2.TabIndex = 100
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(645, 34)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 15)
        Me.Label5.TabIndex = 98
        Me.Label5.Text = "Signature 2:"
        '
        'lnkRefreshSignature2
        '
        Me.lnkRefreshSignature2.Location = New System.Drawing.Point(918, 32)
        Me.lnkRefreshSignature2.Name = "lnkRefreshSignature2"
        Me.lnkRefreshSignature2.Size = New System.Drawing.Size(18, 20)
        Me.lnkRefreshSignature2.TabIndex = 101
        Me.lnkRefreshSignature2.Values.Text = "R"
        '
        'UIBankLetters
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1009, 504)
        Me.Controls.Add(Me.KryptonNavigator1)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Name = "UIBankLetters"
        Me.Text = "Bank Letters"
        CType(Me.DtBankDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsPayRollStuff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtAllowanceLetterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtFinanceManagerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtGeneralManagerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtSalaryLetterBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtLetterUserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.krpageSalaryLetter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krpageSalaryLetter.ResumeLayout(False)
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        CType(Me.dtBankLetterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSalaryDateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBankBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSalaryLetterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rptVwAllowance As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnLetter As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboEmpBank As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dtpSalaryDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtBankBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsPayRollStuff As FreightUI.dsPayRollStuff
    Friend WithEvents dtCompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtBankLetterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtSalaryDateBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents dtLetterUserBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsReports As dsReports
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboAllowance As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonNavigator1 As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents krpageSalaryLetter As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonPage2 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonPage1 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents DtBankDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtAllowanceLetterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtFinanceManagerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtGeneralManagerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtCurrencyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DtDatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents rptVwSalary As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtSalaryLetterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtSalaryLetterBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents cboSignature2 As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboSignature1 As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lnkRefreshSignature2 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
End Class
