<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UIClientJobsProfitLoss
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
        Me.DtClientJobsProfitLossBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSolutionReport = New FreightUI.dsSolutionReport()
        Me.dtDailySummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DAccounting = New FreightUI.DAccounting()
        Me.dtCashFloatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsOtherExpenses = New FreightUI.dsOtherExpenses()
        Me.dtDateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCustomerAccDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDriverAccDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtApproveSummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDailySummaryEmpAccBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.btnRefresh = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpfrom = New System.Windows.Forms.DateTimePicker()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpto = New System.Windows.Forms.DateTimePicker()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.cboClient = New Stimulsoft.Controls.StiComboBox()
        Me.lblCboClientName = New System.Windows.Forms.Label()
        CType(Me.DtClientJobsProfitLossBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSolutionReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDailySummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCashFloatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCustomerAccDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDriverAccDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtApproveSummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDailySummaryEmpAccBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DtClientJobsProfitLossBindingSource
        '
        Me.DtClientJobsProfitLossBindingSource.DataMember = "dtClientJobsProfitLoss"
        Me.DtClientJobsProfitLossBindingSource.DataSource = Me.DsSolutionReport
        '
        'DsSolutionReport
        '
        Me.DsSolutionReport.DataSetName = "dsSolutionReport"
        Me.DsSolutionReport.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtDailySummaryBindingSource
        '
        Me.dtDailySummaryBindingSource.DataMember = "dtDailySummary"
        Me.dtDailySummaryBindingSource.DataSource = Me.DAccounting
        '
        'DAccounting
        '
        Me.DAccounting.DataSetName = "DAccounting"
        Me.DAccounting.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'dtDailySummaryEmpAccBindingSource
        '
        Me.dtDailySummaryEmpAccBindingSource.DataMember = "dtDailySummaryEmpAcc"
        Me.dtDailySummaryEmpAccBindingSource.DataSource = Me.dsOtherExpenses
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dsJobsProfitLoss"
        ReportDataSource1.Value = Me.DtClientJobsProfitLossBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptClientJobsProfitLoss.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 58)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(872, 485)
        Me.ReportViewer1.TabIndex = 0
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(757, 12)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(96, 34)
        Me.btnRefresh.TabIndex = 7
        Me.btnRefresh.Values.Text = "&Refresh"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(355, 12)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(132, 20)
        Me.KryptonLabel2.TabIndex = 6
        Me.KryptonLabel2.Values.Text = "Date: Received Period:"
        '
        'dtpfrom
        '
        Me.dtpfrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpfrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpfrom.Location = New System.Drawing.Point(355, 32)
        Me.dtpfrom.Name = "dtpfrom"
        Me.dtpfrom.Size = New System.Drawing.Size(154, 20)
        Me.dtpfrom.TabIndex = 5
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(533, 12)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(24, 20)
        Me.KryptonLabel3.TabIndex = 9
        Me.KryptonLabel3.Values.Text = "To"
        '
        'dtpto
        '
        Me.dtpto.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpto.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpto.Location = New System.Drawing.Point(533, 32)
        Me.dtpto.Name = "dtpto"
        Me.dtpto.Size = New System.Drawing.Size(142, 20)
        Me.dtpto.TabIndex = 8
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.cboClient)
        Me.KryptonPanel1.Controls.Add(Me.lblCboClientName)
        Me.KryptonPanel1.Controls.Add(Me.dtpfrom)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel1.Controls.Add(Me.btnRefresh)
        Me.KryptonPanel1.Controls.Add(Me.dtpto)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.KryptonPanel1.PanelBackStyle = CType(55, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(872, 58)
        Me.KryptonPanel1.TabIndex = 11
        '
        'cboClient
        '
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(15, 25)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(299, 21)
        Me.cboClient.TabIndex = 11
        '
        'lblCboClientName
        '
        Me.lblCboClientName.AutoSize = True
        Me.lblCboClientName.BackColor = System.Drawing.Color.Transparent
        Me.lblCboClientName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCboClientName.Location = New System.Drawing.Point(12, 7)
        Me.lblCboClientName.Name = "lblCboClientName"
        Me.lblCboClientName.Size = New System.Drawing.Size(88, 15)
        Me.lblCboClientName.TabIndex = 10
        Me.lblCboClientName.Text = "Choose Client:"
        '
        'UIClientJobsProfitLoss
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(872, 541)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UIClientJobsProfitLoss"
        Me.Text = "Job Profitability Analysis"
        CType(Me.DtClientJobsProfitLossBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSolutionReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDailySummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCashFloatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCustomerAccDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDriverAccDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtApproveSummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDailySummaryEmpAccBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents btnRefresh As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpfrom As DateTimePicker
    Friend WithEvents dtDailySummaryBindingSource As BindingSource
    Friend WithEvents DAccounting As FreightUI.DAccounting
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents dtCashFloatBindingSource As BindingSource
    Friend WithEvents dsOtherExpenses As FreightUI.dsOtherExpenses
    Friend WithEvents dtDateBindingSource As BindingSource
    Friend WithEvents dtCustomerAccDetailsBindingSource As BindingSource
    Friend WithEvents dtDriverAccDetailsBindingSource As BindingSource
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpto As DateTimePicker
    Friend WithEvents dtCurrencyBindingSource As BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents dtApproveSummaryBindingSource As BindingSource
    Friend WithEvents dtDailySummaryEmpAccBindingSource As BindingSource
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents cboClient As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblCboClientName As Label
    Friend WithEvents DtClientJobsProfitLossBindingSource As BindingSource
    Friend WithEvents DsSolutionReport As FreightUI.dsSolutionReport
End Class
