<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIDailySummary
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
        Dim ReportDataSource11 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource12 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource13 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource14 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource15 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource16 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource17 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource18 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.btnRefresh = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpto = New System.Windows.Forms.DateTimePicker()
        Me.dtpfrom = New System.Windows.Forms.DateTimePicker()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsOtherExpenses = New FreightUI.dsOtherExpenses()
        Me.dtDailySummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCashFloatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtPettyCashBFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DAccounting = New FreightUI.DAccounting()
        Me.dtDateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCustomerAccDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDriverAccDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtApproveSummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDailySummaryEmpAccBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDailySummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCashFloatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtPettyCashBFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCustomerAccDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDriverAccDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtApproveSummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDailySummaryEmpAccBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.Label6)
        Me.KryptonPanel1.Controls.Add(Me.cboDate)
        Me.KryptonPanel1.Controls.Add(Me.btnRefresh)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel1.Controls.Add(Me.dtpto)
        Me.KryptonPanel1.Controls.Add(Me.dtpfrom)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.FormMDI
        Me.KryptonPanel1.Size = New System.Drawing.Size(757, 63)
        Me.KryptonPanel1.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(7, 29)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 15)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Dates:"
        Me.Label6.Visible = False
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(56, 28)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(121, 21)
        Me.cboDate.TabIndex = 8
        Me.cboDate.Visible = False
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(466, 24)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(96, 27)
        Me.btnRefresh.TabIndex = 4
        Me.btnRefresh.Text = "&Refresh"
        Me.btnRefresh.Values.ExtraText = ""
        Me.btnRefresh.Values.Image = Nothing
        Me.btnRefresh.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnRefresh.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnRefresh.Values.ImageStates.ImageCheckedTracking = Nothing
        Me.btnRefresh.Values.Text = "&Refresh"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(559, 3)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(56, 19)
        Me.KryptonLabel3.TabIndex = 3
        Me.KryptonLabel3.Text = "End Date"
        Me.KryptonLabel3.Values.ExtraText = ""
        Me.KryptonLabel3.Values.Image = Nothing
        Me.KryptonLabel3.Values.Text = "End Date"
        Me.KryptonLabel3.Visible = False
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(194, 24)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(69, 19)
        Me.KryptonLabel2.TabIndex = 3
        Me.KryptonLabel2.Text = "Select Date:"
        Me.KryptonLabel2.Values.ExtraText = ""
        Me.KryptonLabel2.Values.Image = Nothing
        Me.KryptonLabel2.Values.Text = "Select Date:"
        '
        'dtpto
        '
        Me.dtpto.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpto.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpto.Location = New System.Drawing.Point(621, 3)
        Me.dtpto.Name = "dtpto"
        Me.dtpto.Size = New System.Drawing.Size(124, 20)
        Me.dtpto.TabIndex = 2
        Me.dtpto.Visible = False
        '
        'dtpfrom
        '
        Me.dtpfrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpfrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpfrom.Location = New System.Drawing.Point(269, 23)
        Me.dtpfrom.Name = "dtpfrom"
        Me.dtpfrom.Size = New System.Drawing.Size(182, 20)
        Me.dtpfrom.TabIndex = 2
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
        ReportDataSource11.Name = "DAccounting_dtDailySummary"
        ReportDataSource11.Value = Me.dtDailySummaryBindingSource
        ReportDataSource12.Name = "dsOtherExpenses_dtCashFloat"
        ReportDataSource12.Value = Me.dtCashFloatBindingSource
        ReportDataSource13.Name = "DAccounting_dtDate"
        ReportDataSource13.Value = Me.dtDateBindingSource
        ReportDataSource14.Name = "DAccounting_dtCustomerAccDetails"
        ReportDataSource14.Value = Me.dtCustomerAccDetailsBindingSource
        ReportDataSource15.Name = "DAccounting_dtDriverAccDetails"
        ReportDataSource15.Value = Me.dtDriverAccDetailsBindingSource
        ReportDataSource16.Name = "dsFreight_dtCurrency"
        ReportDataSource16.Value = Me.dtCurrencyBindingSource
        ReportDataSource17.Name = "DAccounting_dtApproveSummary"
        ReportDataSource17.Value = Me.dtApproveSummaryBindingSource
        ReportDataSource18.Name = "dsOtherExpenses_dtDailySummaryEmpAcc"
        ReportDataSource18.Value = Me.dtDailySummaryEmpAccBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource11)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource12)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource13)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource14)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource15)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource16)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource17)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource18)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptDailySum.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 63)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(757, 588)
        Me.ReportViewer1.TabIndex = 6
        '
        'dsFreight
        '
        Me.dsFreight.DataSetName = "dsFreight"
        Me.dsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtCurrencyBindingSource
        '
        Me.dtCurrencyBindingSource.DataMember = "dtCurrency"
        Me.dtCurrencyBindingSource.DataSource = Me.dsFreight
        '
        'dsOtherExpenses
        '
        Me.dsOtherExpenses.DataSetName = "dsOtherExpenses"
        Me.dsOtherExpenses.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtDailySummaryBindingSource
        '
        Me.dtDailySummaryBindingSource.DataMember = "dtDailySummary"
        Me.dtDailySummaryBindingSource.DataSource = Me.dsOtherExpenses
        '
        'dtCashFloatBindingSource
        '
        Me.dtCashFloatBindingSource.DataMember = "dtCashFloat"
        Me.dtCashFloatBindingSource.DataSource = Me.dsOtherExpenses
        '
        'dtPettyCashBFBindingSource
        '
        Me.dtPettyCashBFBindingSource.DataMember = "dtPettyCashBF"
        Me.dtPettyCashBFBindingSource.DataSource = Me.dsOtherExpenses
        '
        'dtDatesBindingSource
        '
        Me.dtDatesBindingSource.DataMember = "dtDates"
        Me.dtDatesBindingSource.DataSource = Me.dsOtherExpenses
        '
        'DAccounting
        '
        Me.DAccounting.DataSetName = "DAccounting"
        Me.DAccounting.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtDateBindingSource
        '
        Me.dtDateBindingSource.DataMember = "dtDate"
        Me.dtDateBindingSource.DataSource = Me.DAccounting
        '
        'dtCustomerAccDetailsBindingSource
        '
        Me.dtCustomerAccDetailsBindingSource.DataMember = "dtCustomerAccDetails"
        Me.dtCustomerAccDetailsBindingSource.DataSource = Me.DAccounting
        '
        'dtDriverAccDetailsBindingSource
        '
        Me.dtDriverAccDetailsBindingSource.DataMember = "dtDriverAccDetails"
        Me.dtDriverAccDetailsBindingSource.DataSource = Me.DAccounting
        '
        'dtApproveSummaryBindingSource
        '
        Me.dtApproveSummaryBindingSource.DataMember = "dtApproveSummary"
        Me.dtApproveSummaryBindingSource.DataSource = Me.DAccounting
        '
        'dtDailySummaryEmpAccBindingSource
        '
        Me.dtDailySummaryEmpAccBindingSource.DataMember = "dtDailySummaryEmpAcc"
        Me.dtDailySummaryEmpAccBindingSource.DataSource = Me.dsOtherExpenses
        '
        'UIDailySummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(757, 651)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Name = "UIDailySummary"
        Me.Text = "Daily Summary"
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDailySummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCashFloatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtPettyCashBFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCustomerAccDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDriverAccDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtApproveSummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDailySummaryEmpAccBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnRefresh As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpto As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpfrom As System.Windows.Forms.DateTimePicker
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dsOtherExpenses As dsOtherExpenses
    Friend WithEvents dtDailySummaryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtCashFloatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtPettyCashBFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As dsFreight
    Friend WithEvents dtCurrencyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DAccounting As DAccounting
    Friend WithEvents dtCustomerAccDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDriverAccDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtApproveSummaryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDailySummaryEmpAccBindingSource As System.Windows.Forms.BindingSource
End Class
