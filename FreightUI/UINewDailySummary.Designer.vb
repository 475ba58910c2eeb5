<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UINewDailySummary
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
        Me.dtDateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DAccounting = New FreightUI.DAccounting()
        Me.dtDailySummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCustomerAccDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDriverAccDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtPettyCashPaymentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCashFloatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsOtherExpenses = New FreightUI.dsOtherExpenses()
        Me.dtDailySummaryEmpAccBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtApproveSummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.dtpfrom = New System.Windows.Forms.DateTimePicker()
        Me.btnApprove = New System.Windows.Forms.Button()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnRefresh = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.dtpto = New System.Windows.Forms.DateTimePicker()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.dtDateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDailySummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCustomerAccDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDriverAccDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtPettyCashPaymentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCashFloatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDailySummaryEmpAccBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtApproveSummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtDateBindingSource
        '
        Me.dtDateBindingSource.DataMember = "dtDate"
        Me.dtDateBindingSource.DataSource = Me.DAccounting
        '
        'DAccounting
        '
        Me.DAccounting.DataSetName = "DAccounting"
        Me.DAccounting.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtDailySummaryBindingSource
        '
        Me.dtDailySummaryBindingSource.DataMember = "dtDailySummary"
        Me.dtDailySummaryBindingSource.DataSource = Me.DAccounting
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
        'dtPettyCashPaymentsBindingSource
        '
        Me.dtPettyCashPaymentsBindingSource.DataMember = "dtPettyCashPayments"
        Me.dtPettyCashPaymentsBindingSource.DataSource = Me.DAccounting
        '
        'dtCashFloatBindingSource
        '
        Me.dtCashFloatBindingSource.DataMember = "dtCashFloat"
        Me.dtCashFloatBindingSource.DataSource = Me.dsOtherExpenses
        '
        'dsOtherExpenses
        '
        Me.dsOtherExpenses.DataSetName = "dsOtherExpenses"
        Me.dsOtherExpenses.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtDailySummaryEmpAccBindingSource
        '
        Me.dtDailySummaryEmpAccBindingSource.DataMember = "dtDailySummaryEmpAcc"
        Me.dtDailySummaryEmpAccBindingSource.DataSource = Me.dsOtherExpenses
        '
        'dtCurrencyBindingSource
        '
        Me.dtCurrencyBindingSource.DataMember = "dtCurrency"
        Me.dtCurrencyBindingSource.DataSource = Me.dsFreight
        '
        'dsFreight
        '
        Me.dsFreight.DataSetName = "dsFreight"
        Me.dsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtApproveSummaryBindingSource
        '
        Me.dtApproveSummaryBindingSource.DataMember = "dtApproveSummary"
        Me.dtApproveSummaryBindingSource.DataSource = Me.DAccounting
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.dtpfrom)
        Me.KryptonPanel1.Controls.Add(Me.btnApprove)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel1.Controls.Add(Me.btnRefresh)
        Me.KryptonPanel1.Controls.Add(Me.dtpto)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderDockInactive
        Me.KryptonPanel1.Size = New System.Drawing.Size(802, 58)
        Me.KryptonPanel1.TabIndex = 12
        '
        'dtpfrom
        '
        Me.dtpfrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpfrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpfrom.Location = New System.Drawing.Point(82, 15)
        Me.dtpfrom.Name = "dtpfrom"
        Me.dtpfrom.Size = New System.Drawing.Size(154, 20)
        Me.dtpfrom.TabIndex = 5
        '
        'btnApprove
        '
        Me.btnApprove.Enabled = False
        Me.btnApprove.Location = New System.Drawing.Point(640, 15)
        Me.btnApprove.Name = "btnApprove"
        Me.btnApprove.Size = New System.Drawing.Size(82, 23)
        Me.btnApprove.TabIndex = 10
        Me.btnApprove.Text = "&Approve"
        Me.btnApprove.UseVisualStyleBackColor = True
        Me.btnApprove.Visible = False
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(7, 15)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(71, 19)
        Me.KryptonLabel2.TabIndex = 6
        Me.KryptonLabel2.Values.Text = "Select Date:"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(265, 15)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(57, 19)
        Me.KryptonLabel3.TabIndex = 9
        Me.KryptonLabel3.Values.Text = "End Date"
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(497, 13)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(96, 34)
        Me.btnRefresh.TabIndex = 7
        Me.btnRefresh.Values.Text = "&Refresh"
        '
        'dtpto
        '
        Me.dtpto.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpto.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpto.Location = New System.Drawing.Point(327, 15)
        Me.dtpto.Name = "dtpto"
        Me.dtpto.Size = New System.Drawing.Size(129, 20)
        Me.dtpto.TabIndex = 8
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DAccounting_dtDate"
        ReportDataSource1.Value = Me.dtDateBindingSource
        ReportDataSource2.Name = "DAccounting_dtDailySummary"
        ReportDataSource2.Value = Me.dtDailySummaryBindingSource
        ReportDataSource3.Name = "DAccounting_dtCustomerAccDetails"
        ReportDataSource3.Value = Me.dtCustomerAccDetailsBindingSource
        ReportDataSource4.Name = "DAccounting_dtDriverAccDetails"
        ReportDataSource4.Value = Me.dtDriverAccDetailsBindingSource
        ReportDataSource5.Name = "DAccounting_dtPettyCashPayments"
        ReportDataSource5.Value = Me.dtPettyCashPaymentsBindingSource
        ReportDataSource6.Name = "dsOtherExpenses_dtCashFloat"
        ReportDataSource6.Value = Me.dtCashFloatBindingSource
        ReportDataSource7.Name = "dsOtherExpenses_dtDailySummaryEmpAcc"
        ReportDataSource7.Value = Me.dtDailySummaryEmpAccBindingSource
        ReportDataSource8.Name = "dsFreight_dtCurrency"
        ReportDataSource8.Value = Me.dtCurrencyBindingSource
        ReportDataSource9.Name = "DAccounting_dtApproveSummary"
        ReportDataSource9.Value = Me.dtApproveSummaryBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptDailyPettyCashSummary1.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 58)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(802, 472)
        Me.ReportViewer1.TabIndex = 13
        '
        'UINewDailySummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(802, 530)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Name = "UINewDailySummary"
        Me.Text = "New Daily Summary"
        CType(Me.dtDateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDailySummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCustomerAccDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDriverAccDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtPettyCashPaymentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCashFloatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDailySummaryEmpAccBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtApproveSummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents dtpfrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnApprove As System.Windows.Forms.Button
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnRefresh As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents dtpto As System.Windows.Forms.DateTimePicker
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtDateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DAccounting As FreightUI.DAccounting
    Friend WithEvents dtDailySummaryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtCustomerAccDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDriverAccDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtPettyCashPaymentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtCashFloatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsOtherExpenses As FreightUI.dsOtherExpenses
    Friend WithEvents dtDailySummaryEmpAccBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtCurrencyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents dtApproveSummaryBindingSource As System.Windows.Forms.BindingSource
End Class
