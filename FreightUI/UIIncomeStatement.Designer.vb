Imports MySql.Data.MySqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIIncomeStatement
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
        Me.dtIncomeStatementBillsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DAccounting = New FreightUI.DAccounting()
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.dtCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtIncomeStatementMasterExpBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtIncomeStatementServiceChargesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtIncomeStatementShipChargesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtIncomeStatementPettyCashBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDiscountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtInterestIncomeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtSalaryExpenseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtBankChargesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtIncomeTaxExpenseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtSSFExpenseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtSSFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsPayRollStuff = New FreightUI.dsPayRollStuff()
        Me.dtCompanyRefundBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtClientRefundBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtIncomeStatementExpensesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtIncomeStatementWHTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.btnRefresh = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpto = New System.Windows.Forms.DateTimePicker()
        Me.dtpfrom = New System.Windows.Forms.DateTimePicker()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        CType(Me.dtIncomeStatementBillsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtIncomeStatementMasterExpBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtIncomeStatementServiceChargesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtIncomeStatementShipChargesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtIncomeStatementPettyCashBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDiscountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInterestIncomeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSalaryExpenseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBankChargesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtIncomeTaxExpenseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSSFExpenseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSSFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsPayRollStuff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyRefundBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtClientRefundBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtIncomeStatementExpensesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtIncomeStatementWHTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtIncomeStatementBillsBindingSource
        '
        Me.dtIncomeStatementBillsBindingSource.DataMember = "dtIncomeStatementBills"
        Me.dtIncomeStatementBillsBindingSource.DataSource = Me.DAccounting
        '
        'DAccounting
        '
        Me.DAccounting.DataSetName = "DAccounting"
        Me.DAccounting.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.dtDatesBindingSource.DataSource = Me.dsInvoice
        '
        'dsInvoice
        '
        Me.dsInvoice.DataSetName = "dsInvoice"
        Me.dsInvoice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtCurrencyBindingSource
        '
        Me.dtCurrencyBindingSource.DataMember = "dtCurrency"
        Me.dtCurrencyBindingSource.DataSource = Me.dsFreight
        '
        'dtIncomeStatementMasterExpBindingSource
        '
        Me.dtIncomeStatementMasterExpBindingSource.DataMember = "dtIncomeStatementMasterExp"
        Me.dtIncomeStatementMasterExpBindingSource.DataSource = Me.DAccounting
        '
        'dtIncomeStatementServiceChargesBindingSource
        '
        Me.dtIncomeStatementServiceChargesBindingSource.DataMember = "dtIncomeStatementServiceCharges"
        Me.dtIncomeStatementServiceChargesBindingSource.DataSource = Me.DAccounting
        '
        'dtIncomeStatementShipChargesBindingSource
        '
        Me.dtIncomeStatementShipChargesBindingSource.DataMember = "dtIncomeStatementShipCharges"
        Me.dtIncomeStatementShipChargesBindingSource.DataSource = Me.DAccounting
        '
        'dtIncomeStatementPettyCashBindingSource
        '
        Me.dtIncomeStatementPettyCashBindingSource.DataMember = "dtIncomeStatementPettyCash"
        Me.dtIncomeStatementPettyCashBindingSource.DataSource = Me.DAccounting
        '
        'dtDiscountBindingSource
        '
        Me.dtDiscountBindingSource.DataMember = "dtDiscount"
        Me.dtDiscountBindingSource.DataSource = Me.DAccounting
        '
        'dtInterestIncomeBindingSource
        '
        Me.dtInterestIncomeBindingSource.DataMember = "dtInterestIncome"
        Me.dtInterestIncomeBindingSource.DataSource = Me.DAccounting
        '
        'dtSalaryExpenseBindingSource
        '
        Me.dtSalaryExpenseBindingSource.DataMember = "dtSalaryExpense"
        Me.dtSalaryExpenseBindingSource.DataSource = Me.DAccounting
        '
        'dtBankChargesBindingSource
        '
        Me.dtBankChargesBindingSource.DataMember = "dtBankCharges"
        Me.dtBankChargesBindingSource.DataSource = Me.DAccounting
        '
        'dtIncomeTaxExpenseBindingSource
        '
        Me.dtIncomeTaxExpenseBindingSource.DataMember = "dtIncomeTaxExpense"
        Me.dtIncomeTaxExpenseBindingSource.DataSource = Me.DAccounting
        '
        'dtSSFExpenseBindingSource
        '
        Me.dtSSFExpenseBindingSource.DataMember = "dtSSFExpense"
        Me.dtSSFExpenseBindingSource.DataSource = Me.DAccounting
        '
        'dtSSFBindingSource
        '
        Me.dtSSFBindingSource.DataMember = "dtSSF"
        Me.dtSSFBindingSource.DataSource = Me.dsPayRollStuff
        '
        'dsPayRollStuff
        '
        Me.dsPayRollStuff.DataSetName = "dsPayRollStuff"
        Me.dsPayRollStuff.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtCompanyRefundBindingSource
        '
        Me.dtCompanyRefundBindingSource.DataMember = "dtCompanyRefund"
        Me.dtCompanyRefundBindingSource.DataSource = Me.DAccounting
        '
        'dtClientRefundBindingSource
        '
        Me.dtClientRefundBindingSource.DataMember = "dtClientRefund"
        Me.dtClientRefundBindingSource.DataSource = Me.DAccounting
        '
        'dtIncomeStatementExpensesBindingSource
        '
        Me.dtIncomeStatementExpensesBindingSource.DataMember = "dtIncomeStatementExpenses"
        Me.dtIncomeStatementExpensesBindingSource.DataSource = Me.DAccounting
        '
        'dtIncomeStatementWHTBindingSource
        '
        Me.dtIncomeStatementWHTBindingSource.DataMember = "dtIncomeStatementWHT"
        Me.dtIncomeStatementWHTBindingSource.DataSource = Me.DAccounting
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "DAccounting_dtIncomeStatementBills"
        ReportDataSource1.Value = Me.dtIncomeStatementBillsBindingSource
        ReportDataSource2.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource2.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource3.Name = "dsInvoice_dtDates"
        ReportDataSource3.Value = Me.dtDatesBindingSource
        ReportDataSource4.Name = "dsFreight_dtCurrency"
        ReportDataSource4.Value = Me.dtCurrencyBindingSource
        ReportDataSource5.Name = "DAccounting_dtIncomeStatementMasterExp"
        ReportDataSource5.Value = Me.dtIncomeStatementMasterExpBindingSource
        ReportDataSource6.Name = "DAccounting_dtIncomeStatementServiceCharges"
        ReportDataSource6.Value = Me.dtIncomeStatementServiceChargesBindingSource
        ReportDataSource7.Name = "DAccounting_dtIncomeStatementShipCharges"
        ReportDataSource7.Value = Me.dtIncomeStatementShipChargesBindingSource
        ReportDataSource8.Name = "DAccounting_dtIncomeStatementPettyCash"
        ReportDataSource8.Value = Me.dtIncomeStatementPettyCashBindingSource
        ReportDataSource9.Name = "DAccounting_dtDiscount"
        ReportDataSource9.Value = Me.dtDiscountBindingSource
        ReportDataSource10.Name = "DAccounting_dtInterestIncome"
        ReportDataSource10.Value = Me.dtInterestIncomeBindingSource
        ReportDataSource11.Name = "DAccounting_dtSalaryExpense"
        ReportDataSource11.Value = Me.dtSalaryExpenseBindingSource
        ReportDataSource12.Name = "DAccounting_dtBankCharges"
        ReportDataSource12.Value = Me.dtBankChargesBindingSource
        ReportDataSource13.Name = "DAccounting_dtIncomeTaxExpense"
        ReportDataSource13.Value = Me.dtIncomeTaxExpenseBindingSource
        ReportDataSource14.Name = "DAccounting_dtSSFExpense"
        ReportDataSource14.Value = Me.dtSSFExpenseBindingSource
        ReportDataSource15.Name = "dsPayRollStuff_dtSSF"
        ReportDataSource15.Value = Me.dtSSFBindingSource
        ReportDataSource16.Name = "DAccounting_dtCompanyRefund"
        ReportDataSource16.Value = Me.dtCompanyRefundBindingSource
        ReportDataSource17.Name = "DAccounting_dtClientRefund"
        ReportDataSource17.Value = Me.dtClientRefundBindingSource
        ReportDataSource18.Name = "DAccounting_dtIncomeStatementExpenses"
        ReportDataSource18.Value = Me.dtIncomeStatementExpensesBindingSource
        ReportDataSource19.Name = "DAccounting_dtIncomeStatementWHT"
        ReportDataSource19.Value = Me.dtIncomeStatementWHTBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource11)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource12)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource13)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource14)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource15)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource16)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource17)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource18)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource19)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptIncomeStatement.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 64)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(836, 402)
        Me.ReportViewer1.TabIndex = 0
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
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.KryptonPanel1.Size = New System.Drawing.Size(836, 63)
        Me.KryptonPanel1.TabIndex = 6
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
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(56, 28)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(259, 21)
        Me.cboDate.TabIndex = 8
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(671, 22)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(96, 27)
        Me.btnRefresh.TabIndex = 4
        Me.btnRefresh.Values.Text = "&Refresh"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(518, 7)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel3.TabIndex = 3
        Me.KryptonLabel3.Values.Text = "End Date"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(357, 7)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel2.TabIndex = 3
        Me.KryptonLabel2.Values.Text = "Start Date"
        '
        'dtpto
        '
        Me.dtpto.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpto.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpto.Location = New System.Drawing.Point(518, 29)
        Me.dtpto.Name = "dtpto"
        Me.dtpto.Size = New System.Drawing.Size(134, 20)
        Me.dtpto.TabIndex = 2
        '
        'dtpfrom
        '
        Me.dtpfrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpfrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpfrom.Location = New System.Drawing.Point(358, 29)
        Me.dtpfrom.Name = "dtpfrom"
        Me.dtpfrom.Size = New System.Drawing.Size(137, 20)
        Me.dtpfrom.TabIndex = 2
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'UIIncomeStatement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(836, 463)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UIIncomeStatement"
        Me.Text = "Income Statement"
        CType(Me.dtIncomeStatementBillsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtIncomeStatementMasterExpBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtIncomeStatementServiceChargesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtIncomeStatementShipChargesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtIncomeStatementPettyCashBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDiscountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInterestIncomeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSalaryExpenseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBankChargesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtIncomeTaxExpenseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSSFExpenseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSSFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsPayRollStuff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyRefundBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtClientRefundBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtIncomeStatementExpensesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtIncomeStatementWHTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnRefresh As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpto As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpfrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtIncomeStatementBillsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DAccounting As FreightUI.DAccounting
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents dtDatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsInvoice As FreightUI.dsInvoice
    Friend WithEvents dtCurrencyBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents dtIncomeStatementMasterExpBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtIncomeStatementServiceChargesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtIncomeStatementShipChargesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtIncomeStatementPettyCashBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDiscountBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtInterestIncomeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtSalaryExpenseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtBankChargesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtIncomeTaxExpenseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtSSFExpenseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtSSFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsPayRollStuff As FreightUI.dsPayRollStuff
    Friend WithEvents dtCompanyRefundBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtClientRefundBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtIncomeStatementExpensesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtIncomeStatementWHTBindingSource As System.Windows.Forms.BindingSource
End Class
