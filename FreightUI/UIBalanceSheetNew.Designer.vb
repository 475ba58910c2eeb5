<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UIBalanceSheetNew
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
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.DtBalanceSheetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsReports = New FreightUI.dsReports()
        Me.DtBalanceSheetAssetsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBalanceSheetLiabilityBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBalanceSheetEquityBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBalanceSheetProfitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtAccountingPeriodBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpto = New System.Windows.Forms.DateTimePicker()
        Me.dtpfrom = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnReport = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.DtBalanceSheetBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DsSolutionReport = New FreightUI.dsSolutionReport()
        Me.DsSolutionReportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBalanceSheetAssetsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBalanceSheetLiabilityBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBalanceSheetEquityBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBalanceSheetProfitBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCompanyDetailsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtAccountingPeriodBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DtBalanceSheetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBalanceSheetAssetsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBalanceSheetLiabilityBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBalanceSheetEquityBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBalanceSheetProfitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtAccountingPeriodBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.DtBalanceSheetBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSolutionReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSolutionReportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBalanceSheetAssetsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBalanceSheetLiabilityBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBalanceSheetEquityBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBalanceSheetProfitBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtAccountingPeriodBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DtBalanceSheetBindingSource
        '
        Me.DtBalanceSheetBindingSource.DataMember = "dtBalanceSheet"
        Me.DtBalanceSheetBindingSource.DataSource = Me.dsReports
        '
        'dsReports
        '
        Me.dsReports.DataSetName = "dsReports"
        Me.dsReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtBalanceSheetAssetsBindingSource
        '
        Me.DtBalanceSheetAssetsBindingSource.DataMember = "dtBalanceSheetAssets"
        Me.DtBalanceSheetAssetsBindingSource.DataSource = Me.dsReports
        '
        'DtBalanceSheetLiabilityBindingSource
        '
        Me.DtBalanceSheetLiabilityBindingSource.DataMember = "dtBalanceSheetLiability"
        Me.DtBalanceSheetLiabilityBindingSource.DataSource = Me.dsReports
        '
        'DtBalanceSheetEquityBindingSource
        '
        Me.DtBalanceSheetEquityBindingSource.DataMember = "dtBalanceSheetEquity"
        Me.DtBalanceSheetEquityBindingSource.DataSource = Me.dsReports
        '
        'DtBalanceSheetProfitBindingSource
        '
        Me.DtBalanceSheetProfitBindingSource.DataMember = "dtBalanceSheetProfit"
        Me.DtBalanceSheetProfitBindingSource.DataSource = Me.dsReports
        '
        'DtCompanyDetailsBindingSource
        '
        Me.DtCompanyDetailsBindingSource.DataMember = "dtCompanyDetails"
        Me.DtCompanyDetailsBindingSource.DataSource = Me.dsReports
        '
        'DtAccountingPeriodBindingSource
        '
        Me.DtAccountingPeriodBindingSource.DataMember = "dtAccountingPeriod"
        Me.DtAccountingPeriodBindingSource.DataSource = Me.dsReports
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(478, 11)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel3.TabIndex = 19
        Me.KryptonLabel3.Values.Text = "End Date"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(242, 11)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel2.TabIndex = 20
        Me.KryptonLabel2.Values.Text = "Start Date"
        '
        'dtpto
        '
        Me.dtpto.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpto.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpto.Location = New System.Drawing.Point(544, 11)
        Me.dtpto.Name = "dtpto"
        Me.dtpto.Size = New System.Drawing.Size(131, 20)
        Me.dtpto.TabIndex = 17
        '
        'dtpfrom
        '
        Me.dtpfrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpfrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpfrom.Location = New System.Drawing.Point(313, 11)
        Me.dtpfrom.Name = "dtpfrom"
        Me.dtpfrom.Size = New System.Drawing.Size(133, 20)
        Me.dtpfrom.TabIndex = 18
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 15)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Date:"
        '
        'btnReport
        '
        Me.btnReport.Location = New System.Drawing.Point(707, 4)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(73, 28)
        Me.btnReport.TabIndex = 14
        Me.btnReport.Values.Text = "&Refresh"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel1.Controls.Add(Me.dtpto)
        Me.KryptonPanel1.Controls.Add(Me.dtpfrom)
        Me.KryptonPanel1.Controls.Add(Me.Label6)
        Me.KryptonPanel1.Controls.Add(Me.cboDate)
        Me.KryptonPanel1.Controls.Add(Me.btnReport)
        Me.KryptonPanel1.Location = New System.Drawing.Point(3, 3)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.KryptonPanel1.Size = New System.Drawing.Size(955, 42)
        Me.KryptonPanel1.TabIndex = 5
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(48, 11)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(173, 21)
        Me.cboDate.TabIndex = 15
        '
        'DtBalanceSheetBindingSource1
        '
        Me.DtBalanceSheetBindingSource1.DataMember = "dtBalanceSheet"
        Me.DtBalanceSheetBindingSource1.DataSource = Me.dsReports
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dsBalAssets"
        ReportDataSource1.Value = Me.DtBalanceSheetAssetsBindingSource1
        ReportDataSource2.Name = "dsBalLiability"
        ReportDataSource2.Value = Me.DtBalanceSheetLiabilityBindingSource1
        ReportDataSource3.Name = "dsBalEquity"
        ReportDataSource3.Value = Me.DtBalanceSheetEquityBindingSource1
        ReportDataSource4.Name = "dsBalProfit"
        ReportDataSource4.Value = Me.DtBalanceSheetProfitBindingSource1
        ReportDataSource5.Name = "dsCompany"
        ReportDataSource5.Value = Me.DtCompanyDetailsBindingSource1
        ReportDataSource6.Name = "dsTitle"
        ReportDataSource6.Value = Me.DtAccountingPeriodBindingSource1
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptBalSheet.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 47)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(955, 441)
        Me.ReportViewer1.TabIndex = 4
        '
        'DsSolutionReport
        '
        Me.DsSolutionReport.DataSetName = "dsSolutionReport"
        Me.DsSolutionReport.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsSolutionReportBindingSource
        '
        Me.DsSolutionReportBindingSource.DataSource = Me.DsSolutionReport
        Me.DsSolutionReportBindingSource.Position = 0
        '
        'DtBalanceSheetAssetsBindingSource1
        '
        Me.DtBalanceSheetAssetsBindingSource1.DataMember = "dtBalanceSheetAssets"
        Me.DtBalanceSheetAssetsBindingSource1.DataSource = Me.DsSolutionReport
        '
        'DtBalanceSheetLiabilityBindingSource1
        '
        Me.DtBalanceSheetLiabilityBindingSource1.DataMember = "dtBalanceSheetLiability"
        Me.DtBalanceSheetLiabilityBindingSource1.DataSource = Me.DsSolutionReport
        '
        'DtBalanceSheetEquityBindingSource1
        '
        Me.DtBalanceSheetEquityBindingSource1.DataMember = "dtBalanceSheetEquity"
        Me.DtBalanceSheetEquityBindingSource1.DataSource = Me.DsSolutionReport
        '
        'DtBalanceSheetProfitBindingSource1
        '
        Me.DtBalanceSheetProfitBindingSource1.DataMember = "dtBalanceSheetProfit"
        Me.DtBalanceSheetProfitBindingSource1.DataSource = Me.DsSolutionReport
        '
        'DtCompanyDetailsBindingSource1
        '
        Me.DtCompanyDetailsBindingSource1.DataMember = "dtCompanyDetails"
        Me.DtCompanyDetailsBindingSource1.DataSource = Me.dsReports
        '
        'DtAccountingPeriodBindingSource1
        '
        Me.DtAccountingPeriodBindingSource1.DataMember = "dtAccountingPeriod"
        Me.DtAccountingPeriodBindingSource1.DataSource = Me.dsReports
        '
        'UIBalanceSheetNew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(958, 541)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UIBalanceSheetNew"
        Me.Text = "UIBalanceSheetNew"
        CType(Me.DtBalanceSheetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBalanceSheetAssetsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBalanceSheetLiabilityBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBalanceSheetEquityBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBalanceSheetProfitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtAccountingPeriodBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.DtBalanceSheetBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSolutionReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSolutionReportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBalanceSheetAssetsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBalanceSheetLiabilityBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBalanceSheetEquityBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBalanceSheetProfitBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtAccountingPeriodBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpto As DateTimePicker
    Friend WithEvents dtpfrom As DateTimePicker
    Friend WithEvents Label6 As Label
    Friend WithEvents btnReport As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents DtBalanceSheetBindingSource1 As BindingSource
    Friend WithEvents dsReports As FreightUI.dsReports
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents DtCompanyDetailsBindingSource As BindingSource
    Friend WithEvents DtBalanceSheetProfitBindingSource As BindingSource
    Friend WithEvents DtBalanceSheetEquityBindingSource As BindingSource
    Friend WithEvents DtBalanceSheetLiabilityBindingSource As BindingSource
    Friend WithEvents DtBalanceSheetAssetsBindingSource As BindingSource
    Friend WithEvents DtBalanceSheetBindingSource As BindingSource
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DtAccountingPeriodBindingSource As BindingSource
    Friend WithEvents DtBalanceSheetAssetsBindingSource1 As BindingSource
    Friend WithEvents DsSolutionReport As FreightUI.dsSolutionReport
    Friend WithEvents DsSolutionReportBindingSource As BindingSource
    Friend WithEvents DtBalanceSheetLiabilityBindingSource1 As BindingSource
    Friend WithEvents DtBalanceSheetEquityBindingSource1 As BindingSource
    Friend WithEvents DtBalanceSheetProfitBindingSource1 As BindingSource
    Friend WithEvents DtCompanyDetailsBindingSource1 As BindingSource
    Friend WithEvents DtAccountingPeriodBindingSource1 As BindingSource
End Class
