<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UISubmissionLetter1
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
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsOtherExpenses = New FreightUI.dsOtherExpenses()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboEmployees = New Stimulsoft.Controls.StiComboBox()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.txtBillofLading = New System.Windows.Forms.TextBox()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtContents = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.rptvwSubmissionLetter1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.tpSubmission2 = New System.Windows.Forms.TabPage()
        Me.rptvwSubmissionLetter2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.tpSubmission1 = New System.Windows.Forms.TabPage()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tpTransfer = New System.Windows.Forms.TabPage()
        Me.rptvwTransfer = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.tbUnstuffLetter = New System.Windows.Forms.TabPage()
        Me.rpwUnstuffing = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.txtContainerContent = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtSubmissionLetterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsReports = New FreightUI.dsReports()
        Me.dtLetterUserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtUnstuffingLetterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtContainerContentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtContainerContents1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.tpSubmission2.SuspendLayout()
        Me.tpSubmission1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tpTransfer.SuspendLayout()
        Me.tbUnstuffLetter.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.dtSubmissionLetterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtLetterUserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtUnstuffingLetterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtContainerContentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtContainerContents1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.dtDatesBindingSource.DataSource = Me.dsOtherExpenses
        '
        'dsOtherExpenses
        '
        Me.dsOtherExpenses.DataSetName = "dsOtherExpenses"
        Me.dsOtherExpenses.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.Label3)
        Me.KryptonPanel1.Controls.Add(Me.cboEmployees)
        Me.KryptonPanel1.Controls.Add(Me.dtpDate)
        Me.KryptonPanel1.Controls.Add(Me.Label2)
        Me.KryptonPanel1.Controls.Add(Me.Label1)
        Me.KryptonPanel1.Controls.Add(Me.btnRefresh)
        Me.KryptonPanel1.Controls.Add(Me.txtBillofLading)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalOffice2003
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.KryptonPanel1.Size = New System.Drawing.Size(801, 66)
        Me.KryptonPanel1.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(271, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 13)
        Me.Label3.TabIndex = 86
        Me.Label3.Text = "Signed By:"
        '
        'cboEmployees
        '
        Me.cboEmployees.DisplayMember = "Cash"
        Me.cboEmployees.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEmployees.FormattingEnabled = True
        Me.cboEmployees.Location = New System.Drawing.Point(336, 6)
        Me.cboEmployees.Name = "cboEmployees"
        Me.cboEmployees.Size = New System.Drawing.Size(208, 21)
        Me.cboEmployees.TabIndex = 85
        '
        'dtpDate
        '
        Me.dtpDate.Location = New System.Drawing.Point(604, 5)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(171, 20)
        Me.dtpDate.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(560, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Date:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Bill of Lading:"
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(682, 30)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(93, 28)
        Me.btnRefresh.TabIndex = 1
        Me.btnRefresh.Text = "&Submit"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'txtBillofLading
        '
        Me.txtBillofLading.Location = New System.Drawing.Point(112, 5)
        Me.txtBillofLading.Name = "txtBillofLading"
        Me.txtBillofLading.Size = New System.Drawing.Size(153, 20)
        Me.txtBillofLading.TabIndex = 0
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(3, 6)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(165, 19)
        Me.KryptonLabel1.TabIndex = 88
        Me.KryptonLabel1.Text = "Unstuffing Container Contents:"
        Me.KryptonLabel1.Values.ExtraText = ""
        Me.KryptonLabel1.Values.Image = Nothing
        Me.KryptonLabel1.Values.Text = "Unstuffing Container Contents:"
        '
        'txtContents
        '
        Me.txtContents.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtContents.Location = New System.Drawing.Point(171, 6)
        Me.txtContents.MaxLength = 1000
        Me.txtContents.Multiline = True
        Me.txtContents.Name = "txtContents"
        Me.txtContents.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtContents.Size = New System.Drawing.Size(616, 81)
        Me.txtContents.TabIndex = 87
        '
        'rptvwSubmissionLetter1
        '
        Me.rptvwSubmissionLetter1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource1.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource2.Name = "dsReports_dtSubmissionLetter"
        ReportDataSource2.Value = Me.dtSubmissionLetterBindingSource
        ReportDataSource3.Name = "dsReports_dtLetterUser"
        ReportDataSource3.Value = Me.dtLetterUserBindingSource
        ReportDataSource4.Name = "dsOtherExpenses_dtDates"
        ReportDataSource4.Value = Me.dtDatesBindingSource
        Me.rptvwSubmissionLetter1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.rptvwSubmissionLetter1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.rptvwSubmissionLetter1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.rptvwSubmissionLetter1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.rptvwSubmissionLetter1.LocalReport.ReportEmbeddedResource = "FreightUI.rptSubmissionLetter.rdlc"
        Me.rptvwSubmissionLetter1.Location = New System.Drawing.Point(3, 3)
        Me.rptvwSubmissionLetter1.Name = "rptvwSubmissionLetter1"
        Me.rptvwSubmissionLetter1.Size = New System.Drawing.Size(787, 360)
        Me.rptvwSubmissionLetter1.TabIndex = 2
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'tpSubmission2
        '
        Me.tpSubmission2.Controls.Add(Me.rptvwSubmissionLetter2)
        Me.tpSubmission2.Location = New System.Drawing.Point(4, 25)
        Me.tpSubmission2.Name = "tpSubmission2"
        Me.tpSubmission2.Padding = New System.Windows.Forms.Padding(3)
        Me.tpSubmission2.Size = New System.Drawing.Size(793, 366)
        Me.tpSubmission2.TabIndex = 1
        Me.tpSubmission2.Text = "Submission Letter 2"
        Me.tpSubmission2.UseVisualStyleBackColor = True
        '
        'rptvwSubmissionLetter2
        '
        Me.rptvwSubmissionLetter2.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource5.Name = "dsReports_dtSubmissionLetter"
        ReportDataSource5.Value = Me.dtSubmissionLetterBindingSource
        ReportDataSource6.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource6.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource7.Name = "dsOtherExpenses_dtDates"
        ReportDataSource7.Value = Me.dtDatesBindingSource
        ReportDataSource8.Name = "dsReports_dtLetterUser"
        ReportDataSource8.Value = Me.dtLetterUserBindingSource
        Me.rptvwSubmissionLetter2.LocalReport.DataSources.Add(ReportDataSource5)
        Me.rptvwSubmissionLetter2.LocalReport.DataSources.Add(ReportDataSource6)
        Me.rptvwSubmissionLetter2.LocalReport.DataSources.Add(ReportDataSource7)
        Me.rptvwSubmissionLetter2.LocalReport.DataSources.Add(ReportDataSource8)
        Me.rptvwSubmissionLetter2.LocalReport.ReportEmbeddedResource = "FreightUI.rptSubmissionLetter1.rdlc"
        Me.rptvwSubmissionLetter2.Location = New System.Drawing.Point(3, 3)
        Me.rptvwSubmissionLetter2.Name = "rptvwSubmissionLetter2"
        Me.rptvwSubmissionLetter2.Size = New System.Drawing.Size(787, 360)
        Me.rptvwSubmissionLetter2.TabIndex = 0
        '
        'tpSubmission1
        '
        Me.tpSubmission1.Controls.Add(Me.rptvwSubmissionLetter1)
        Me.tpSubmission1.Location = New System.Drawing.Point(4, 25)
        Me.tpSubmission1.Name = "tpSubmission1"
        Me.tpSubmission1.Padding = New System.Windows.Forms.Padding(3)
        Me.tpSubmission1.Size = New System.Drawing.Size(793, 366)
        Me.tpSubmission1.TabIndex = 0
        Me.tpSubmission1.Text = "Submission Letter 1"
        Me.tpSubmission1.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tpSubmission1)
        Me.TabControl1.Controls.Add(Me.tpSubmission2)
        Me.TabControl1.Controls.Add(Me.tpTransfer)
        Me.TabControl1.Controls.Add(Me.tbUnstuffLetter)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 61)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(801, 395)
        Me.TabControl1.TabIndex = 4
        '
        'tpTransfer
        '
        Me.tpTransfer.Controls.Add(Me.rptvwTransfer)
        Me.tpTransfer.Location = New System.Drawing.Point(4, 25)
        Me.tpTransfer.Name = "tpTransfer"
        Me.tpTransfer.Padding = New System.Windows.Forms.Padding(3)
        Me.tpTransfer.Size = New System.Drawing.Size(793, 366)
        Me.tpTransfer.TabIndex = 2
        Me.tpTransfer.Text = "Transfer Letter"
        Me.tpTransfer.UseVisualStyleBackColor = True
        '
        'rptvwTransfer
        '
        Me.rptvwTransfer.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource9.Name = "dsReports_dtSubmissionLetter"
        ReportDataSource9.Value = Me.dtSubmissionLetterBindingSource
        ReportDataSource10.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource10.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource11.Name = "dsOtherExpenses_dtDates"
        ReportDataSource11.Value = Me.dtDatesBindingSource
        ReportDataSource12.Name = "dsReports_dtLetterUser"
        ReportDataSource12.Value = Me.dtLetterUserBindingSource
        Me.rptvwTransfer.LocalReport.DataSources.Add(ReportDataSource9)
        Me.rptvwTransfer.LocalReport.DataSources.Add(ReportDataSource10)
        Me.rptvwTransfer.LocalReport.DataSources.Add(ReportDataSource11)
        Me.rptvwTransfer.LocalReport.DataSources.Add(ReportDataSource12)
        Me.rptvwTransfer.LocalReport.ReportEmbeddedResource = "FreightUI.rptTransferLetter.rdlc"
        Me.rptvwTransfer.Location = New System.Drawing.Point(3, 3)
        Me.rptvwTransfer.Name = "rptvwTransfer"
        Me.rptvwTransfer.Size = New System.Drawing.Size(787, 360)
        Me.rptvwTransfer.TabIndex = 0
        '
        'tbUnstuffLetter
        '
        Me.tbUnstuffLetter.BackColor = System.Drawing.Color.Transparent
        Me.tbUnstuffLetter.Controls.Add(Me.txtContents)
        Me.tbUnstuffLetter.Controls.Add(Me.KryptonLabel1)
        Me.tbUnstuffLetter.Controls.Add(Me.rpwUnstuffing)
        Me.tbUnstuffLetter.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbUnstuffLetter.Location = New System.Drawing.Point(4, 25)
        Me.tbUnstuffLetter.Name = "tbUnstuffLetter"
        Me.tbUnstuffLetter.Padding = New System.Windows.Forms.Padding(3)
        Me.tbUnstuffLetter.Size = New System.Drawing.Size(793, 366)
        Me.tbUnstuffLetter.TabIndex = 3
        Me.tbUnstuffLetter.Text = "Unstuffing Letter"
        Me.tbUnstuffLetter.ToolTipText = "Unstuffing Letter to CEPS"
        Me.tbUnstuffLetter.UseVisualStyleBackColor = True
        '
        'rpwUnstuffing
        '
        ReportDataSource13.Name = "dsOtherExpenses_dtDates"
        ReportDataSource13.Value = Me.dtDatesBindingSource
        ReportDataSource14.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource14.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource15.Name = "dsReports_dtUnstuffingLetter"
        ReportDataSource15.Value = Me.dtUnstuffingLetterBindingSource
        ReportDataSource16.Name = "dsReports_dtContainerContents"
        ReportDataSource16.Value = Me.dtContainerContentsBindingSource
        ReportDataSource17.Name = "dsReports_dtLetterUser"
        ReportDataSource17.Value = Me.dtLetterUserBindingSource
        Me.rpwUnstuffing.LocalReport.DataSources.Add(ReportDataSource13)
        Me.rpwUnstuffing.LocalReport.DataSources.Add(ReportDataSource14)
        Me.rpwUnstuffing.LocalReport.DataSources.Add(ReportDataSource15)
        Me.rpwUnstuffing.LocalReport.DataSources.Add(ReportDataSource16)
        Me.rpwUnstuffing.LocalReport.DataSources.Add(ReportDataSource17)
        Me.rpwUnstuffing.LocalReport.ReportEmbeddedResource = "FreightUI.rptUnStuffLetter.rdlc"
        Me.rpwUnstuffing.Location = New System.Drawing.Point(3, 93)
        Me.rpwUnstuffing.Name = "rpwUnstuffing"
        Me.rpwUnstuffing.Size = New System.Drawing.Size(787, 270)
        Me.rpwUnstuffing.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ReportViewer1)
        Me.TabPage1.Controls.Add(Me.txtContainerContent)
        Me.TabPage1.Controls.Add(Me.KryptonLabel2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(793, 366)
        Me.TabPage1.TabIndex = 4
        Me.TabPage1.Text = "Unstuff Letter"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource18.Name = "dsOtherExpenses_dtDates"
        ReportDataSource18.Value = Me.dtDatesBindingSource
        ReportDataSource19.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource19.Value = Me.dtCompanyDetailsBindingSource
        Dim ReportDataSource20 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        ReportDataSource20.Name = "dsReports_dtUnstuffingLetter"
        ReportDataSource20.Value = Me.dtUnstuffingLetterBindingSource
        Dim ReportDataSource21 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        ReportDataSource21.Name = "dsReports_dtContainerContents"
        ReportDataSource21.Value = Me.dtContainerContentsBindingSource
        Dim ReportDataSource22 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        ReportDataSource22.Name = "dsReports_dtLetterUser"
        ReportDataSource22.Value = Me.dtLetterUserBindingSource
        Dim ReportDataSource23 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        ReportDataSource23.Name = "dsReports_dtContainerContents1"
        ReportDataSource23.Value = Me.dtContainerContents1BindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource18)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource19)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource20)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource21)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource22)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource23)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptUnStuffLetter1.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 93)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(784, 270)
        Me.ReportViewer1.TabIndex = 91
        '
        'txtContainerContent
        '
        Me.txtContainerContent.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtContainerContent.Location = New System.Drawing.Point(172, 6)
        Me.txtContainerContent.MaxLength = 1000
        Me.txtContainerContent.Multiline = True
        Me.txtContainerContent.Name = "txtContainerContent"
        Me.txtContainerContent.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtContainerContent.Size = New System.Drawing.Size(616, 81)
        Me.txtContainerContent.TabIndex = 89
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(4, 6)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(165, 19)
        Me.KryptonLabel2.TabIndex = 90
        Me.KryptonLabel2.Text = "Unstuffing Container Contents:"
        Me.KryptonLabel2.Values.ExtraText = ""
        Me.KryptonLabel2.Values.Image = Nothing
        Me.KryptonLabel2.Values.Text = "Unstuffing Container Contents:"
        '
        'dtSubmissionLetterBindingSource
        '
        Me.dtSubmissionLetterBindingSource.DataMember = "dtSubmissionLetter"
        Me.dtSubmissionLetterBindingSource.DataSource = Me.dsReports
        '
        'dsReports
        '
        Me.dsReports.DataSetName = "dsReports"
        Me.dsReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtLetterUserBindingSource
        '
        Me.dtLetterUserBindingSource.DataMember = "dtLetterUser"
        Me.dtLetterUserBindingSource.DataSource = Me.dsReports
        '
        'dtUnstuffingLetterBindingSource
        '
        Me.dtUnstuffingLetterBindingSource.DataMember = "dtUnstuffingLetter"
        Me.dtUnstuffingLetterBindingSource.DataSource = Me.dsReports
        '
        'dtContainerContentsBindingSource
        '
        Me.dtContainerContentsBindingSource.DataMember = "dtContainerContents"
        Me.dtContainerContentsBindingSource.DataSource = Me.dsReports
        '
        'dtContainerContents1BindingSource
        '
        Me.dtContainerContents1BindingSource.DataMember = "dtContainerContents1"
        Me.dtContainerContents1BindingSource.DataSource = Me.dsReports
        '
        'UISubmissionLetter1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(801, 461)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Name = "UISubmissionLetter1"
        Me.Text = "Letters"
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.tpSubmission2.ResumeLayout(False)
        Me.tpSubmission1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.tpTransfer.ResumeLayout(False)
        Me.tbUnstuffLetter.ResumeLayout(False)
        Me.tbUnstuffLetter.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.dtSubmissionLetterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtLetterUserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtUnstuffingLetterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtContainerContentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtContainerContents1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboEmployees As Stimulsoft.Controls.StiComboBox
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents txtBillofLading As System.Windows.Forms.TextBox
    Friend WithEvents rptvwSubmissionLetter1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtSubmissionLetterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsReports As FreightUI.dsReports
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents dtDatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsOtherExpenses As FreightUI.dsOtherExpenses
    Friend WithEvents dtLetterUserBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents tpSubmission2 As System.Windows.Forms.TabPage
    Friend WithEvents tpSubmission1 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tpTransfer As System.Windows.Forms.TabPage
    Friend WithEvents rptvwTransfer As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents rptvwSubmissionLetter2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents tbUnstuffLetter As System.Windows.Forms.TabPage
    Friend WithEvents txtContents As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents rpwUnstuffing As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtUnstuffingLetterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtContainerContentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents txtContainerContent As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtContainerContents1BindingSource As System.Windows.Forms.BindingSource
End Class
