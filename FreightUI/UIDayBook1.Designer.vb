<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIDayBook1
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
        Dim ReportDataSource20 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource21 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.dtDayBookPettyCashTransactionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DAccounting = New FreightUI.DAccounting()
        Me.dtDayBookPettyCashPaymentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsOtherExpenses = New FreightUI.dsOtherExpenses()
        Me.dtDayBookCustReceiptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDayBookInvoicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDayBookCustDepositsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDayBookRefundPaymentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDayBookExpensesShippingLineBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDayBookExpensesShippingAgentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtDayBookCustDiscountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDayBookBillsPayableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDayBookBillsPaidBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDayBookSalaryPaymentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDayBookEmployeeLoanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDayBookEmployeeLoanRePaymentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDayBookShippinglineRefundBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDayBookShippingAgentRefundBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDayBookShipperInvoicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDayBookShipperReceiptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDayBookShipperRefundsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        CType(Me.dtDayBookPettyCashTransactionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDayBookPettyCashPaymentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDayBookCustReceiptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDayBookInvoicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDayBookCustDepositsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDayBookRefundPaymentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDayBookExpensesShippingLineBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDayBookExpensesShippingAgentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDayBookCustDiscountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDayBookBillsPayableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDayBookBillsPaidBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDayBookSalaryPaymentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDayBookEmployeeLoanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDayBookEmployeeLoanRePaymentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDayBookShippinglineRefundBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDayBookShippingAgentRefundBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDayBookShipperInvoicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDayBookShipperReceiptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDayBookShipperRefundsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtDayBookPettyCashTransactionsBindingSource
        '
        Me.dtDayBookPettyCashTransactionsBindingSource.DataMember = "dtDayBookPettyCashTransactions"
        Me.dtDayBookPettyCashTransactionsBindingSource.DataSource = Me.DAccounting
        '
        'DAccounting
        '
        Me.DAccounting.DataSetName = "DAccounting"
        Me.DAccounting.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtDayBookPettyCashPaymentsBindingSource
        '
        Me.dtDayBookPettyCashPaymentsBindingSource.DataMember = "dtDayBookPettyCashPayments"
        Me.dtDayBookPettyCashPaymentsBindingSource.DataSource = Me.DAccounting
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
        'dtDayBookCustReceiptBindingSource
        '
        Me.dtDayBookCustReceiptBindingSource.DataMember = "dtDayBookCustReceipt"
        Me.dtDayBookCustReceiptBindingSource.DataSource = Me.DAccounting
        '
        'dtDayBookInvoicesBindingSource
        '
        Me.dtDayBookInvoicesBindingSource.DataMember = "dtDayBookInvoices"
        Me.dtDayBookInvoicesBindingSource.DataSource = Me.DAccounting
        '
        'dtDayBookCustDepositsBindingSource
        '
        Me.dtDayBookCustDepositsBindingSource.DataMember = "dtDayBookCustDeposits"
        Me.dtDayBookCustDepositsBindingSource.DataSource = Me.DAccounting
        '
        'dtDayBookRefundPaymentsBindingSource
        '
        Me.dtDayBookRefundPaymentsBindingSource.DataMember = "dtDayBookRefundPayments"
        Me.dtDayBookRefundPaymentsBindingSource.DataSource = Me.DAccounting
        '
        'dtDayBookExpensesShippingLineBindingSource
        '
        Me.dtDayBookExpensesShippingLineBindingSource.DataMember = "dtDayBookExpensesShippingLine"
        Me.dtDayBookExpensesShippingLineBindingSource.DataSource = Me.DAccounting
        '
        'dtDayBookExpensesShippingAgentBindingSource
        '
        Me.dtDayBookExpensesShippingAgentBindingSource.DataMember = "dtDayBookExpensesShippingAgent"
        Me.dtDayBookExpensesShippingAgentBindingSource.DataSource = Me.DAccounting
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
        'dtDayBookCustDiscountBindingSource
        '
        Me.dtDayBookCustDiscountBindingSource.DataMember = "dtDayBookCustDiscount"
        Me.dtDayBookCustDiscountBindingSource.DataSource = Me.DAccounting
        '
        'dtDayBookBillsPayableBindingSource
        '
        Me.dtDayBookBillsPayableBindingSource.DataMember = "dtDayBookBillsPayable"
        Me.dtDayBookBillsPayableBindingSource.DataSource = Me.DAccounting
        '
        'dtDayBookBillsPaidBindingSource
        '
        Me.dtDayBookBillsPaidBindingSource.DataMember = "dtDayBookBillsPaid"
        Me.dtDayBookBillsPaidBindingSource.DataSource = Me.DAccounting
        '
        'dtDayBookSalaryPaymentsBindingSource
        '
        Me.dtDayBookSalaryPaymentsBindingSource.DataMember = "dtDayBookSalaryPayments"
        Me.dtDayBookSalaryPaymentsBindingSource.DataSource = Me.DAccounting
        '
        'dtDayBookEmployeeLoanBindingSource
        '
        Me.dtDayBookEmployeeLoanBindingSource.DataMember = "dtDayBookEmployeeLoan"
        Me.dtDayBookEmployeeLoanBindingSource.DataSource = Me.DAccounting
        '
        'dtDayBookEmployeeLoanRePaymentBindingSource
        '
        Me.dtDayBookEmployeeLoanRePaymentBindingSource.DataMember = "dtDayBookEmployeeLoanRePayment"
        Me.dtDayBookEmployeeLoanRePaymentBindingSource.DataSource = Me.DAccounting
        '
        'dtDayBookShippinglineRefundBindingSource
        '
        Me.dtDayBookShippinglineRefundBindingSource.DataMember = "dtDayBookShippinglineRefund"
        Me.dtDayBookShippinglineRefundBindingSource.DataSource = Me.DAccounting
        '
        'dtDayBookShippingAgentRefundBindingSource
        '
        Me.dtDayBookShippingAgentRefundBindingSource.DataMember = "dtDayBookShippingAgentRefund"
        Me.dtDayBookShippingAgentRefundBindingSource.DataSource = Me.DAccounting
        '
        'dtDayBookShipperInvoicesBindingSource
        '
        Me.dtDayBookShipperInvoicesBindingSource.DataMember = "dtDayBookShipperInvoices"
        Me.dtDayBookShipperInvoicesBindingSource.DataSource = Me.DAccounting
        '
        'dtDayBookShipperReceiptBindingSource
        '
        Me.dtDayBookShipperReceiptBindingSource.DataMember = "dtDayBookShipperReceipt"
        Me.dtDayBookShipperReceiptBindingSource.DataSource = Me.DAccounting
        '
        'dtDayBookShipperRefundsBindingSource
        '
        Me.dtDayBookShipperRefundsBindingSource.DataMember = "dtDayBookShipperRefunds"
        Me.dtDayBookShipperRefundsBindingSource.DataSource = Me.DAccounting
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "DAccounting_dtDayBookPettyCashTransactions"
        ReportDataSource1.Value = Me.dtDayBookPettyCashTransactionsBindingSource
        ReportDataSource2.Name = "DAccounting_dtDayBookPettyCashPayments"
        ReportDataSource2.Value = Me.dtDayBookPettyCashPaymentsBindingSource
        ReportDataSource3.Name = "dsOtherExpenses_dtDates"
        ReportDataSource3.Value = Me.dtDatesBindingSource
        ReportDataSource4.Name = "DAccounting_dtDayBookCustReceipt"
        ReportDataSource4.Value = Me.dtDayBookCustReceiptBindingSource
        ReportDataSource5.Name = "DAccounting_dtDayBookInvoices"
        ReportDataSource5.Value = Me.dtDayBookInvoicesBindingSource
        ReportDataSource6.Name = "DAccounting_dtDayBookCustDeposits"
        ReportDataSource6.Value = Me.dtDayBookCustDepositsBindingSource
        ReportDataSource7.Name = "DAccounting_dtDayBookRefundPayments"
        ReportDataSource7.Value = Me.dtDayBookRefundPaymentsBindingSource
        ReportDataSource8.Name = "DAccounting_dtDayBookExpensesShippingLine"
        ReportDataSource8.Value = Me.dtDayBookExpensesShippingLineBindingSource
        ReportDataSource9.Name = "DAccounting_dtDayBookExpensesShippingAgent"
        ReportDataSource9.Value = Me.dtDayBookExpensesShippingAgentBindingSource
        ReportDataSource10.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource10.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource11.Name = "DAccounting_dtDayBookCustDiscount"
        ReportDataSource11.Value = Me.dtDayBookCustDiscountBindingSource
        ReportDataSource12.Name = "DAccounting_dtDayBookBillsPayable"
        ReportDataSource12.Value = Me.dtDayBookBillsPayableBindingSource
        ReportDataSource13.Name = "DAccounting_dtDayBookBillsPaid"
        ReportDataSource13.Value = Me.dtDayBookBillsPaidBindingSource
        ReportDataSource14.Name = "DAccounting_dtDayBookSalaryPayments"
        ReportDataSource14.Value = Me.dtDayBookSalaryPaymentsBindingSource
        ReportDataSource15.Name = "DAccounting_dtDayBookEmployeeLoan"
        ReportDataSource15.Value = Me.dtDayBookEmployeeLoanBindingSource
        ReportDataSource16.Name = "DAccounting_dtDayBookEmployeeLoanRePayment"
        ReportDataSource16.Value = Me.dtDayBookEmployeeLoanRePaymentBindingSource
        ReportDataSource17.Name = "DAccounting_dtDayBookShippinglineRefund"
        ReportDataSource17.Value = Me.dtDayBookShippinglineRefundBindingSource
        ReportDataSource18.Name = "DAccounting_dtDayBookShippingAgentRefund"
        ReportDataSource18.Value = Me.dtDayBookShippingAgentRefundBindingSource
        ReportDataSource19.Name = "DAccounting_dtDayBookShipperInvoices"
        ReportDataSource19.Value = Me.dtDayBookShipperInvoicesBindingSource
        ReportDataSource20.Name = "DAccounting_dtDayBookShipperReceipt"
        ReportDataSource20.Value = Me.dtDayBookShipperReceiptBindingSource
        ReportDataSource21.Name = "DAccounting_dtDayBookShipperRefunds"
        ReportDataSource21.Value = Me.dtDayBookShipperRefundsBindingSource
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
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource20)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource21)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptDayBook1.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(-1, 63)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(701, 427)
        Me.ReportViewer1.TabIndex = 0
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'dtpDate
        '
        Me.dtpDate.Location = New System.Drawing.Point(92, 19)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(295, 20)
        Me.dtpDate.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(9, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Select Date"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(419, 16)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(107, 27)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "&Report"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.dtpDate)
        Me.KryptonPanel1.Controls.Add(Me.Button1)
        Me.KryptonPanel1.Controls.Add(Me.Label1)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalOffice2003
        Me.KryptonPanel1.PanelBackStyle = CType(55, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(701, 63)
        Me.KryptonPanel1.TabIndex = 4
        '
        'UIDayBook1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(701, 488)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UIDayBook1"
        Me.Text = "Day Book"
        CType(Me.dtDayBookPettyCashTransactionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDayBookPettyCashPaymentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDayBookCustReceiptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDayBookInvoicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDayBookCustDepositsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDayBookRefundPaymentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDayBookExpensesShippingLineBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDayBookExpensesShippingAgentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDayBookCustDiscountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDayBookBillsPayableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDayBookBillsPaidBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDayBookSalaryPaymentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDayBookEmployeeLoanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDayBookEmployeeLoanRePaymentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDayBookShippinglineRefundBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDayBookShippingAgentRefundBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDayBookShipperInvoicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDayBookShipperReceiptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDayBookShipperRefundsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtDayBookPettyCashTransactionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DAccounting As FreightUI.DAccounting
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents dtDayBookPettyCashPaymentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtDatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsOtherExpenses As FreightUI.dsOtherExpenses
    Friend WithEvents dtDayBookCustReceiptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDayBookInvoicesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDayBookCustDepositsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDayBookRefundPaymentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDayBookExpensesShippingLineBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDayBookExpensesShippingAgentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents dtDayBookCustDiscountBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDayBookBillsPayableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDayBookBillsPaidBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDayBookSalaryPaymentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDayBookEmployeeLoanBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDayBookEmployeeLoanRePaymentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDayBookShippinglineRefundBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDayBookShippingAgentRefundBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDayBookShipperInvoicesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDayBookShipperReceiptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDayBookShipperRefundsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
End Class
