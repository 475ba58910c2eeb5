<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIBalanceSheet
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
        Me.DtBalanceSheetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsReports = New FreightUI.dsReports()
        Me.DtBalanceSheetAssetsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBalanceSheetLiabilityBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBalanceSheetEquityBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBalanceSheetProfitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtAccountingPeriodBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.DtBalanceSheetBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpto = New System.Windows.Forms.DateTimePicker()
        Me.dtpfrom = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.btnReport = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        CType(Me.DtBalanceSheetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBalanceSheetAssetsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBalanceSheetLiabilityBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBalanceSheetEquityBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBalanceSheetProfitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtAccountingPeriodBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBalanceSheetBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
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
        'dtAccountingPeriodBindingSource
        '
        Me.dtAccountingPeriodBindingSource.DataMember = "dtAccountingPeriod"
        Me.dtAccountingPeriodBindingSource.DataSource = Me.dsReports
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dsReports_dtBalanceSheet"
        ReportDataSource1.Value = Me.DtBalanceSheetBindingSource
        ReportDataSource2.Name = "dsReports_dtBalanceSheetAssets"
        ReportDataSource2.Value = Me.DtBalanceSheetAssetsBindingSource
        ReportDataSource3.Name = "dsReports_dtBalanceSheetLiability"
        ReportDataSource3.Value = Me.DtBalanceSheetLiabilityBindingSource
        ReportDataSource4.Name = "dsReports_dtBalanceSheetEquity"
        ReportDataSource4.Value = Me.DtBalanceSheetEquityBindingSource
        ReportDataSource5.Name = "dsReports_dtBalanceSheetProfit"
        ReportDataSource5.Value = Me.DtBalanceSheetProfitBindingSource
        ReportDataSource6.Name = "dsReports_dtCompanyDetails"
        ReportDataSource6.Value = Me.DtCompanyDetailsBindingSource
        ReportDataSource7.Name = "dsReports_dtAccountingPeriod"
        ReportDataSource7.Value = Me.dtAccountingPeriodBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptBalanceSheet.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 45)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(965, 387)
        Me.ReportViewer1.TabIndex = 0
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'DtBalanceSheetBindingSource1
        '
        Me.DtBalanceSheetBindingSource1.DataMember = "dtBalanceSheet"
        Me.DtBalanceSheetBindingSource1.DataSource = Me.dsReports
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel1.Controls.Add(Me.dtpto)
        Me.KryptonPanel1.Controls.Add(Me.dtpfrom)
        Me.KryptonPanel1.Controls.Add(Me.Label6)
        Me.KryptonPanel1.Controls.Add(Me.cboDate)
        Me.KryptonPanel1.Controls.Add(Me.btnReport)
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 1)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = CType(3, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonPanel1.PanelBackStyle = CType(49, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(965, 42)
        Me.KryptonPanel1.TabIndex = 3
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
        'btnReport
        '
        Me.btnReport.Location = New System.Drawing.Point(707, 4)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(73, 28)
        Me.btnReport.TabIndex = 14
        Me.btnReport.Values.Text = "&Refresh"
        '
        'UIBalanceSheet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(965, 436)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UIBalanceSheet"
        Me.Text = "Balance Sheet"
        CType(Me.DtBalanceSheetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBalanceSheetAssetsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBalanceSheetLiabilityBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBalanceSheetEquityBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBalanceSheetProfitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtAccountingPeriodBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBalanceSheetBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dsReports As FreightUI.dsReports
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents dtAccountingPeriodBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtBalanceSheetBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtBalanceSheetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtBalanceSheetAssetsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtBalanceSheetLiabilityBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtBalanceSheetEquityBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtBalanceSheetProfitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpto As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpfrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnReport As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
