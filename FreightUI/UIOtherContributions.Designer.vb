<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UIOtherContributions
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.DtOtherrContributionsBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsPayRollStuff = New FreightUI.dsPayRollStuff()
        Me.DtCompanyBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtDatesBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCurrencyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtOtherrContributionsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCompanyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtDatesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpto = New System.Windows.Forms.DateTimePicker()
        Me.dtpfrom = New System.Windows.Forms.DateTimePicker()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.dtProcessedSalariesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtSalaryDateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtProcessedBankSalariesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtProcessedByBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtOtherrContributionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DtOtherrContributionsBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsPayRollStuff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCompanyBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtDatesBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCurrencyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtOtherrContributionsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCompanyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtDatesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.dtProcessedSalariesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSalaryDateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtProcessedBankSalariesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtProcessedByBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtOtherrContributionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DtOtherrContributionsBindingSource2
        '
        Me.DtOtherrContributionsBindingSource2.DataMember = "dtOtherrContributions"
        Me.DtOtherrContributionsBindingSource2.DataSource = Me.dsPayRollStuff
        '
        'dsPayRollStuff
        '
        Me.dsPayRollStuff.DataSetName = "dsPayRollStuff"
        Me.dsPayRollStuff.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtCompanyBindingSource2
        '
        Me.DtCompanyBindingSource2.DataMember = "dtCompany"
        Me.DtCompanyBindingSource2.DataSource = Me.dsPayRollStuff
        '
        'DtDatesBindingSource2
        '
        Me.DtDatesBindingSource2.DataMember = "dtDates"
        Me.DtDatesBindingSource2.DataSource = Me.dsPayRollStuff
        '
        'DtCurrencyBindingSource1
        '
        Me.DtCurrencyBindingSource1.DataMember = "dtCurrency"
        Me.DtCurrencyBindingSource1.DataSource = Me.dsPayRollStuff
        '
        'DtOtherrContributionsBindingSource1
        '
        Me.DtOtherrContributionsBindingSource1.DataMember = "dtOtherrContributions"
        Me.DtOtherrContributionsBindingSource1.DataSource = Me.dsPayRollStuff
        '
        'DtCompanyBindingSource1
        '
        Me.DtCompanyBindingSource1.DataMember = "dtCompany"
        Me.DtCompanyBindingSource1.DataSource = Me.dsPayRollStuff
        '
        'DtDatesBindingSource1
        '
        Me.DtDatesBindingSource1.DataMember = "dtDates"
        Me.DtDatesBindingSource1.DataSource = Me.dsPayRollStuff
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.Label6)
        Me.KryptonPanel1.Controls.Add(Me.cboDate)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel1.Controls.Add(Me.dtpto)
        Me.KryptonPanel1.Controls.Add(Me.dtpfrom)
        Me.KryptonPanel1.Controls.Add(Me.btnRefresh)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalOffice2003
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.KryptonPanel1.Size = New System.Drawing.Size(901, 54)
        Me.KryptonPanel1.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 25)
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
        Me.cboDate.Location = New System.Drawing.Point(61, 24)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(259, 21)
        Me.cboDate.TabIndex = 14
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(523, 6)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel3.TabIndex = 12
        Me.KryptonLabel3.Values.Text = "End Date"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(362, 6)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel2.TabIndex = 13
        Me.KryptonLabel2.Values.Text = "Start Date"
        '
        'dtpto
        '
        Me.dtpto.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpto.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpto.Location = New System.Drawing.Point(523, 29)
        Me.dtpto.Name = "dtpto"
        Me.dtpto.Size = New System.Drawing.Size(130, 20)
        Me.dtpto.TabIndex = 10
        '
        'dtpfrom
        '
        Me.dtpfrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpfrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpfrom.Location = New System.Drawing.Point(363, 28)
        Me.dtpfrom.Name = "dtpfrom"
        Me.dtpfrom.Size = New System.Drawing.Size(133, 20)
        Me.dtpfrom.TabIndex = 11
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(787, 17)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(67, 23)
        Me.btnRefresh.TabIndex = 3
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dsPayRollStuff_dtOtherContributions"
        ReportDataSource1.Value = Me.DtOtherrContributionsBindingSource2
        ReportDataSource2.Name = "dsPayRollStuff_dtCompany"
        ReportDataSource2.Value = Me.DtCompanyBindingSource2
        ReportDataSource3.Name = "dtDates"
        ReportDataSource3.Value = Me.DtDatesBindingSource2
        ReportDataSource4.Name = "dsPayrollStuff_dtCurrency"
        ReportDataSource4.Value = Me.DtCurrencyBindingSource1
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptOtherContributions.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 57)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(901, 411)
        Me.ReportViewer1.TabIndex = 6
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'dtProcessedSalariesBindingSource
        '
        Me.dtProcessedSalariesBindingSource.DataMember = "dtProcessedSalaries"
        Me.dtProcessedSalariesBindingSource.DataSource = Me.dsPayRollStuff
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
        'dtOtherrContributionsBindingSource
        '
        Me.dtOtherrContributionsBindingSource.DataMember = "dtOtherrContributions"
        Me.dtOtherrContributionsBindingSource.DataSource = Me.dsPayRollStuff
        '
        'dtDatesBindingSource
        '
        Me.dtDatesBindingSource.DataMember = "dtDates"
        Me.dtDatesBindingSource.DataSource = Me.dsPayRollStuff
        '
        'dtCurrencyBindingSource
        '
        Me.dtCurrencyBindingSource.DataMember = "dtCurrency"
        Me.dtCurrencyBindingSource.DataSource = Me.dsPayRollStuff
        '
        'UIOtherContributions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(901, 469)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Name = "UIOtherContributions"
        Me.Text = "Other Contributions / Deductions"
        CType(Me.DtOtherrContributionsBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsPayRollStuff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCompanyBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtDatesBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCurrencyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtOtherrContributionsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCompanyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtDatesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.dtProcessedSalariesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSalaryDateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtProcessedBankSalariesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtProcessedByBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtOtherrContributionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnRefresh As Button
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtProcessedSalariesBindingSource As BindingSource
    Friend WithEvents dsPayRollStuff As dsPayRollStuff
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents dtSalaryDateBindingSource As BindingSource
    Friend WithEvents dtCompanyBindingSource As BindingSource
    Friend WithEvents dtProcessedBankSalariesBindingSource As BindingSource
    Friend WithEvents dtProcessedByBindingSource As BindingSource
    Friend WithEvents Label6 As Label
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpto As DateTimePicker
    Friend WithEvents dtpfrom As DateTimePicker
    Friend WithEvents DtOtherrContributionsBindingSource1 As BindingSource
    Friend WithEvents DtCompanyBindingSource1 As BindingSource
    Friend WithEvents DtDatesBindingSource1 As BindingSource
    Friend WithEvents dtOtherrContributionsBindingSource As BindingSource
    Friend WithEvents dtDatesBindingSource As BindingSource
    Friend WithEvents dtCurrencyBindingSource As BindingSource
    Friend WithEvents DtOtherrContributionsBindingSource2 As BindingSource
    Friend WithEvents DtCompanyBindingSource2 As BindingSource
    Friend WithEvents DtDatesBindingSource2 As BindingSource
    Friend WithEvents DtCurrencyBindingSource1 As BindingSource
End Class
