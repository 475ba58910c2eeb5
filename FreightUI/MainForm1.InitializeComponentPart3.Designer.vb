Partial Class MainForm1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm1))
        Me.krbtnOtherNonFreightIncome.ToolTipTitle = "Other Income"
        Me.krbtnTransportSales1.ImageSmall = CType(resources.GetObject("krbtnTransportSales1.ImageSmall"), System.Drawing.Image)
        Me.krbtnTransportSales1.TextLine1 = "Transport Sales"
        Me.krbtnTransportSalesList.ImageSmall = CType(resources.GetObject("krbtnTransportSalesList.ImageSmall"), System.Drawing.Image)
        Me.krbtnTransportSalesList.TextLine1 = "Transport Sales List"
        Me.krbtnTransportSalesList.ToolTipTitle = "Transport Sales List"
        Me.krbtn3rdPartyTransport.ImageSmall = CType(resources.GetObject("krbtn3rdPartyTransport.ImageSmall"), System.Drawing.Image)
        Me.krbtn3rdPartyTransport.TextLine1 = "3rd Party Transport"
        Me.krGrpContainerDeposit.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnNewDeposit, Me.krbtnDeposits, Me.krbtnContainerDepositList, Me.krbtnDemurrageInfo})
        Me.krbtnNewDeposit.ImageSmall = CType(resources.GetObject("krbtnNewDeposit.ImageSmall"), System.Drawing.Image)
        Me.krbtnNewDeposit.TextLine1 = "Container Deposit"
        Me.krbtnNewDeposit.ToolTipBody = "Container deposits to Shipping lines"
        Me.krbtnNewDeposit.ToolTipTitle = "Container Deposit"
        Me.krbtnDeposits.ImageSmall = CType(resources.GetObject("krbtnDeposits.ImageSmall"), System.Drawing.Image)
        Me.krbtnDeposits.TextLine1 = "View Deposits"
        Me.krbtnDeposits.ToolTipBody = "View and Manage Deposits Paid to shipping lines"
        Me.krbtnDeposits.ToolTipTitle = "View Container Deposits"
        Me.krbtnContainerDepositList.ImageSmall = CType(resources.GetObject("krbtnContainerDepositList.ImageSmall"), System.Drawing.Image)
        Me.krbtnContainerDepositList.TextLine1 = "List"
        Me.krbtnContainerDepositList.ToolTipTitle = "Print Container Pending  Deposit List"
        Me.krbtnDemurrageInfo.ImageSmall = CType(resources.GetObject("krbtnDemurrageInfo.ImageSmall"), System.Drawing.Image)
        Me.krbtnDemurrageInfo.TextLine1 = "Demurage Info"
        Me.krbtnDemurrageInfo.ToolTipTitle = "Demurage Info"
        Me.krGrpAccountsPayable.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupLines47})
        Me.krGrpAccountsPayable.TextLine1 = "VENDORS"
        Me.KryptonRibbonGroupLines47.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnEnterBill, Me.krbtnPayBillsEntered})
        Me.krbtnEnterBill.ImageSmall = CType(resources.GetObject("krbtnEnterBill.ImageSmall"), System.Drawing.Image)
        Me.krbtnEnterBill.TextLine1 = "Enter Bills"
        Me.krbtnEnterBill.ToolTipBody = "Bills to be paid"
        Me.krbtnEnterBill.ToolTipTitle = "Enter Bills"
        Me.krbtnPayBillsEntered.ImageSmall = CType(resources.GetObject("krbtnPayBillsEntered.ImageSmall"), System.Drawing.Image)
        Me.krbtnPayBillsEntered.TextLine1 = "Pay Bills"
        Me.krbtnPayBillsEntered.ToolTipTitle = "Pay Bills"
        Me.kkrGrpPayments.TextLine1 = "Consignee Deposits and Invoice Payments"
        Me.krGrpPettyCash.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.krbtn})
        Me.krGrpPettyCash.TextLine1 = "EXPENSES"
        Me.krbtn.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnPettyCash, Me.krbtnExpenses, Me.krbtnDisbursements1, Me.krpBtnBLDisbursementList, Me.krbtnChequePayments, Me.krbtnOutGoingCheques})
        Me.krbtnPettyCash.ImageSmall = CType(resources.GetObject("krbtnPettyCash.ImageSmall"), System.Drawing.Image)
        Me.krbtnPettyCash.TextLine1 = "Petty Cash"
        Me.krbtnPettyCash.ToolTipBody = "Petty cash transactions"
        Me.krbtnPettyCash.ToolTipTitle = "Petty Cash"
        Me.krbtnExpenses.ImageSmall = CType(resources.GetObject("krbtnExpenses.ImageSmall"), System.Drawing.Image)
        Me.krbtnExpenses.TextLine1 = "General / Transport Expenses"
        Me.krbtnExpenses.ToolTipBody = "Record expenses made in office and all expenses on company vehicles. Record expe" & _
    "nses and destinations."
        Me.krbtnExpenses.ToolTipTitle = "Office and Transport Expenses"
        Me.krbtnDisbursements1.ImageSmall = CType(resources.GetObject("krbtnDisbursements1.ImageSmall"), System.Drawing.Image)
        Me.krbtnDisbursements1.TextLine1 = "Customer Expenses"
        Me.krbtnDisbursements1.ToolTipTitle = "Customer Expenses"
        Me.krbtnDisbursements1.Visible = False
        Me.krpBtnBLDisbursementList.ImageSmall = CType(resources.GetObject("krpBtnBLDisbursementList.ImageSmall"), System.Drawing.Image)
        Me.krpBtnBLDisbursementList.TextLine1 = "Cust. Expense List"
        Me.krpBtnBLDisbursementList.ToolTipTitle = "Custumer Expense List"
        Me.krpBtnBLDisbursementList.Visible = False
        Me.krbtnChequePayments.ImageSmall = CType(resources.GetObject("krbtnChequePayments.ImageSmall"), System.Drawing.Image)
        Me.krbtnChequePayments.TextLine1 = "Cheque Payments"
        Me.krbtnChequePayments.ToolTipBody = "Register Company Cheque/ Cash expenses"
        Me.krbtnChequePayments.ToolTipTitle = "Record Cheque / Cash Payments"
        Me.krbtnOutGoingCheques.ImageSmall = CType(resources.GetObject("krbtnOutGoingCheques.ImageSmall"), System.Drawing.Image)
        Me.krbtnOutGoingCheques.TextLine1 = "OutGoing Cheques"
        Me.krbtnOutGoingCheques.ToolTipBody = "List of Cheques Paid and Bank Report"
        Me.krbtnOutGoingCheques.ToolTipTitle = "Out Going Cheques Report"
        Me.krGrpFixedAssets.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupLines37})
        Me.krGrpFixedAssets.TextLine1 = "FIXED ASSETS"
        Me.KryptonRibbonGroupLines37.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnAssetEntry, Me.krbtnAssetList})
        Me.krbtnAssetEntry.ImageSmall = CType(resources.GetObject("krbtnAssetEntry.ImageSmall"), System.Drawing.Image)
        Me.krbtnAssetEntry.TextLine1 = "Asset Entry"
        Me.krbtnAssetEntry.ToolTipBody = "Record all Fixed Assets and Accounts"
        Me.krbtnAssetEntry.ToolTipTitle = "Fixed Asset Entry"
        Me.krbtnAssetList.ImageSmall = CType(resources.GetObject("krbtnAssetList.ImageSmall"), System.Drawing.Image)
        Me.krbtnAssetList.TextLine1 = "Asset List"
        Me.krbtnAssetList.ToolTipBody = "Fixed Asset List"
        Me.krbtnAssetList.ToolTipTitle = "Fixed Asset List"
        Me.krGrpAccountTransactions.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.krGrpAccountsTransactions})
        Me.krGrpAccountTransactions.TextLine1 = "Account Transactions"
        Me.krGrpAccountTransactions.Visible = False
        Me.krGrpAccountsTransactions.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnAccountTransactions, Me.krbtnClientInfo, Me.krbtnChartOfAccounts1, Me.krbtnLedgerTransactions, Me.krbtnBankReconcilliations})
        Me.krbtnAccountTransactions.ImageSmall = CType(resources.GetObject("krbtnAccountTransactions.ImageSmall"), System.Drawing.Image)
        Me.krbtnAccountTransactions.TextLine1 = "Transactions Btn Accounts"
        Me.krbtnAccountTransactions.ToolTipBody = "Direct Account to Account Transactions"
        Me.krbtnAccountTransactions.ToolTipTitle = "Transactions Btn Accounts"
        Me.krbtnClientInfo.ImageSmall = CType(resources.GetObject("krbtnClientInfo.ImageSmall"), System.Drawing.Image)
        Me.krbtnClientInfo.TextLine1 = "Client Info and Transactions"
        Me.krbtnClientInfo.ToolTipTitle = "Client Info and Transactions"
        Me.krbtnChartOfAccounts1.ImageSmall = CType(resources.GetObject("krbtnChartOfAccounts1.ImageSmall"), System.Drawing.Image)
        Me.krbtnChartOfAccounts1.TextLine1 = "Chart of Accounts"
        Me.krbtnChartOfAccounts1.ToolTipTitle = "Chart of Accounts"
        Me.krbtnChartOfAccounts1.Visible = False
        Me.krbtnLedgerTransactions.ImageSmall = CType(resources.GetObject("krbtnLedgerTransactions.ImageSmall"), System.Drawing.Image)
        Me.krbtnLedgerTransactions.TextLine1 = "Ledger Transactions"
        Me.krbtnLedgerTransactions.ToolTipTitle = "Ledger Transactions"
        Me.krbtnBankReconcilliations.ImageSmall = CType(resources.GetObject("krbtnBankReconcilliations.ImageSmall"), System.Drawing.Image)
        Me.krbtnBankReconcilliations.TextLine1 = "Bank Reconcilliations"
        Me.krbtnBankReconcilliations.ToolTipTitle = "Bank Reconcilliations"
        Me.krTabPayroll.Groups.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup() {Me.krGrpPayrollSetUp, Me.krGrpPayrollEmployeeSetup, Me.krGrpPayRollProcessing, Me.krGrpPayroolStaffLoans, Me.krGrpPayrollReports, Me.krGrpHR})
        Me.krTabPayroll.Text = "PAYROLL / HR"
        Me.krTabPayroll.Visible = False
        Me.krGrpPayrollSetUp.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupLines2, Me.KryptonRibbonGroupLines3, Me.KryptonRibbonGroupLines4})
        Me.krGrpPayrollSetUp.TextLine1 = "Payroll Setup"
        Me.KryptonRibbonGroupLines3.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnBanks, Me.krbtnBankBranches})
        Me.krbtnBanks.ImageSmall = CType(resources.GetObject("krbtnBanks.ImageSmall"), System.Drawing.Image)
        Me.krbtnBanks.TextLine1 = "Banks"
        Me.krbtnBanks.ToolTipTitle = "Employee Bank"
        Me.krbtnBankBranches.ImageSmall = CType(resources.GetObject("krbtnBankBranches.ImageSmall"), System.Drawing.Image)
        Me.krbtnBankBranches.TextLine1 = "Bank Branches"
        Me.krbtnBankBranches.ToolTipTitle = "Employee Bank Branches"
        Me.KryptonRibbonGroupLines4.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnDeductions, Me.krbtnAllowances})
        Me.krbtnDeductions.ImageLarge = Nothing
        Me.krbtnDeductions.ImageSmall = CType(resources.GetObject("krbtnDeductions.ImageSmall"), System.Drawing.Image)
        Me.krbtnDeductions.TextLine1 = "Contribution Types"
        Me.krbtnDeductions.ToolTipTitle = "Contribution Types"
        Me.krbtnAllowances.ImageSmall = CType(resources.GetObject("krbtnAllowances.ImageSmall"), System.Drawing.Image)
        Me.krbtnAllowances.TextLine1 = "Allowance Types"
        Me.krbtnAllowances.ToolTipTitle = "Allowance Types"
        Me.krGrpPayrollEmployeeSetup.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupLines5})
        Me.krGrpPayrollEmployeeSetup.TextLine1 = "Employee Setup"
        Me.KryptonRibbonGroupLines5.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnStaffDeductions, Me.krbtnStaffSalaries, Me.krbtnStaffAllowances})
        Me.krbtnStaffDeductions.ImageSmall = CType(resources.GetObject("krbtnStaffDeductions.ImageSmall"), System.Drawing.Image)
        Me.krbtnStaffDeductions.TextLine1 = "Contributions"
        Me.krbtnStaffDeductions.ToolTipTitle = "Setup Employee Contributions"
        Me.krbtnStaffSalaries.ImageSmall = CType(resources.GetObject("krbtnStaffSalaries.ImageSmall"), System.Drawing.Image)
        Me.krbtnStaffSalaries.TextLine1 = "Salaries"
        Me.krbtnStaffSalaries.ToolTipTitle = "Setup Employee Salaries"
        Me.krbtnStaffAllowances.ImageSmall = CType(resources.GetObject("krbtnStaffAllowances.ImageSmall"), System.Drawing.Image)
        Me.krbtnStaffAllowances.TextLine1 = "Allowances"
        Me.krbtnStaffAllowances.ToolTipTitle = "Setup Employee Allowances"
        Me.krGrpPayRollProcessing.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.krgrpProcessSalary, Me.KryptonRibbonGroupSeparator22, Me.krbtnSalariesProccessedEmail, Me.krGrpHRPayrollReport})
        Me.krGrpPayRollProcessing.TextLine1 = "Process"
        Me.krgrpProcessSalary.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnProcessSalary, Me.krbtnProcessPayments})
        Me.krbtnProcessSalary.ImageLarge = CType(resources.GetObject("krbtnProcessSalary.ImageLarge"), System.Drawing.Image)
        Me.krbtnProcessSalary.ImageSmall = CType(resources.GetObject("krbtnProcessSalary.ImageSmall"), System.Drawing.Image)
        Me.krbtnProcessSalary.TextLine1 = "Process Salaries"
        Me.krbtnProcessSalary.ToolTipTitle = "Process Salaries"
        Me.krbtnProcessPayments.ImageLarge = CType(resources.GetObject("krbtnProcessPayments.ImageLarge"), System.Drawing.Image)
        Me.krbtnProcessPayments.TextLine1 = "Payments"
        Me.krbtnProcessPayments.Visible = False
        Me.krbtnSalariesProccessedEmail.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnProcessedSalaries})
        Me.krbtnProcessedSalaries.ImageLarge = CType(resources.GetObject("krbtnProcessedSalaries.ImageLarge"), System.Drawing.Image)
        Me.krbtnProcessedSalaries.ImageSmall = CType(resources.GetObject("krbtnProcessedSalaries.ImageSmall"), System.Drawing.Image)
        Me.krbtnProcessedSalaries.TextLine1 = "Processed List"
        Me.krbtnProcessedSalaries.ToolTipBody = "Email payslips to employees."
        Me.krbtnProcessedSalaries.ToolTipTitle = "List of Processed Salaries"
        Me.krGrpHRPayrollReport.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnHRProccessedRpt, Me.krbtnHRPaySlip})
        Me.krGrpHRPayrollReport.Visible = False
        Me.krbtnHRProccessedRpt.ImageSmall = CType(resources.GetObject("krbtnHRProccessedRpt.ImageSmall"), System.Drawing.Image)
        Me.krbtnHRProccessedRpt.TextLine1 = "Proccessed Report"
        Me.krbtnHRPaySlip.ImageSmall = CType(resources.GetObject("krbtnHRPaySlip.ImageSmall"), System.Drawing.Image)
        Me.krbtnHRPaySlip.TextLine1 = "Pay Slip"
        Me.krbtnHRPaySlip.Visible = False
        Me.krGrpPayroolStaffLoans.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupLines6, Me.KryptonRibbonGroupSeparator20, Me.KryptonRibbonGroupLines16})
        Me.krGrpPayroolStaffLoans.TextLine1 = "Staff Loans / Salary Advance"
        Me.KryptonRibbonGroupLines6.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnLoans, Me.krbtnLoanPayments})
        Me.krbtnLoans.ImageSmall = CType(resources.GetObject("krbtnLoans.ImageSmall"), System.Drawing.Image)
        Me.krbtnLoans.TextLine1 = "Staff Loans"
        Me.krbtnLoans.ToolTipTitle = "Staff Loans"
        Me.krbtnLoanPayments.ImageSmall = CType(resources.GetObject("krbtnLoanPayments.ImageSmall"), System.Drawing.Image)
        Me.krbtnLoanPayments.TextLine1 = "Repayment"
        Me.krbtnLoanPayments.ToolTipTitle = "Staff Loan Repayment"
        Me.KryptonRibbonGroupLines16.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnSalaryAdvance})
        Me.krbtnSalaryAdvance.ImageLarge = CType(resources.GetObject("krbtnSalaryAdvance.ImageLarge"), System.Drawing.Image)
        Me.krbtnSalaryAdvance.ImageSmall = CType(resources.GetObject("krbtnSalaryAdvance.ImageSmall"), System.Drawing.Image)
        Me.krbtnSalaryAdvance.TextLine1 = "Salary Advance"
        Me.krbtnSalaryAdvance.ToolTipTitle = "Salary Advance"
        Me.krGrpPayrollReports.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupLines7, Me.KryptonRibbonGroupLines24})
        Me.krGrpPayrollReports.TextLine1 = "Reports"
        Me.KryptonRibbonGroupLines7.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnRptProcessed, Me.krbtnRptProcessedCategorized, Me.krbtnRptFirstTier, Me.krbtnBankLetters, Me.krbtnRptIncomeTax, Me.krbtnRptPaySlip, Me.KryptonRibbonGroupButton7, Me.krbtnSSTotal, Me.brbtnContributionsRpt})
        Me.krbtnRptProcessed.ImageSmall = CType(resources.GetObject("krbtnRptProcessed.ImageSmall"), System.Drawing.Image)
        Me.krbtnRptProcessed.TextLine1 = "Processed"
        Me.krbtnRptProcessedCategorized.ImageSmall = CType(resources.GetObject("krbtnRptProcessedCategorized.ImageSmall"), System.Drawing.Image)
        Me.krbtnRptProcessedCategorized.TextLine1 = "Processed Categorized"
        Me.krbtnRptFirstTier.ImageSmall = CType(resources.GetObject("krbtnRptFirstTier.ImageSmall"), System.Drawing.Image)
        Me.krbtnRptFirstTier.TextLine1 = "SSF Tier"
        Me.krbtnBankLetters.ImageSmall = CType(resources.GetObject("krbtnBankLetters.ImageSmall"), System.Drawing.Image)
        Me.krbtnBankLetters.TextLine1 = "Bank Letters"
        Me.krbtnBankLetters.ToolTipTitle = "Letters to Banks"
        Me.krbtnRptIncomeTax.ImageSmall = CType(resources.GetObject("krbtnRptIncomeTax.ImageSmall"), System.Drawing.Image)
        Me.krbtnRptIncomeTax.TextLine1 = "IRS Tax"
        Me.krbtnRptPaySlip.ImageSmall = CType(resources.GetObject("krbtnRptPaySlip.ImageSmall"), System.Drawing.Image)
        Me.krbtnRptPaySlip.TextLine1 = "Pay Slip"
        Me.KryptonRibbonGroupButton7.ImageSmall = CType(resources.GetObject("KryptonRibbonGroupButton7.ImageSmall"), System.Drawing.Image)
        Me.KryptonRibbonGroupButton7.TextLine1 = "Ind. Pay Slip"
        Me.KryptonRibbonGroupButton7.Visible = False
        Me.krbtnSSTotal.ImageSmall = CType(resources.GetObject("krbtnSSTotal.ImageSmall"), System.Drawing.Image)
        Me.krbtnSSTotal.TextLine1 = "SS Total"
        Me.krbtnSSTotal.ToolTipTitle = "Social Security Totals"
        Me.brbtnContributionsRpt.ImageSmall = CType(resources.GetObject("brbtnContributionsRpt.ImageSmall"), System.Drawing.Image)
        Me.brbtnContributionsRpt.TextLine1 = "Contributions"
        Me.KryptonRibbonGroupLines24.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnEmpBasic, Me.krbtnLoanBalance, Me.krbtnEmployeeLoanAccount})
        Me.krbtnEmpBasic.ImageSmall = CType(resources.GetObject("krbtnEmpBasic.ImageSmall"), System.Drawing.Image)
        Me.krbtnEmpBasic.TextLine1 = "Basic Salaries"
        Me.krbtnEmpBasic.ToolTipBody = "Basic Salaries Report"
        Me.krbtnEmpBasic.ToolTipTitle = "Basic Salaries Report"
        Me.krbtnLoanBalance.ImageSmall = CType(resources.GetObject("krbtnLoanBalance.ImageSmall"), System.Drawing.Image)
        Me.krbtnLoanBalance.TextLine1 = "Loan Balances"
        Me.krbtnLoanBalance.ToolTipTitle = "Loan Balances Report"
        Me.krbtnEmployeeLoanAccount.ImageSmall = CType(resources.GetObject("krbtnEmployeeLoanAccount.ImageSmall"), System.Drawing.Image)
        Me.krbtnEmployeeLoanAccount.TextLine1 = "Loan Account"
        Me.krbtnEmployeeLoanAccount.ToolTipTitle = "Loan Account"
        Me.krGrpHR.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupLines11, Me.KryptonRibbonGroupSeparator34, Me.krbtnGrpFixedAssetEntry})
        Me.krGrpHR.TextLine1 = "HR"
        Me.KryptonRibbonGroupLines11.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnHREmployees, Me.krbtnHrDepartment, Me.krbtnSetLeaveDays, Me.krbtnEmployeeLeave, Me.krbtnCompanyActivities, Me.krbtnAddHolidays, Me.krbtnHrEmployeeLeaveSchedule, Me.krbtnDailyUpdates, Me.krbtnEmployeeReports, Me.KryptonRibbonGroupButton21, Me.krbtnLeaveCarriedForward})
        Me.krbtnHREmployees.ImageSmall = CType(resources.GetObject("krbtnHREmployees.ImageSmall"), System.Drawing.Image)
        Me.krbtnHREmployees.TextLine1 = "Employees"
        Me.krbtnHREmployees.ToolTipTitle = "Employees"
        Me.krbtnHrDepartment.ImageSmall = CType(resources.GetObject("krbtnHrDepartment.ImageSmall"), System.Drawing.Image)
        Me.krbtnHrDepartment.TextLine1 = "Departments"
        Me.krbtnSetLeaveDays.ImageSmall = CType(resources.GetObject("krbtnSetLeaveDays.ImageSmall"), System.Drawing.Image)
        Me.krbtnSetLeaveDays.TextLine1 = "Set Leave Days"
        Me.krbtnEmployeeLeave.ImageSmall = CType(resources.GetObject("krbtnEmployeeLeave.ImageSmall"), System.Drawing.Image)
        Me.krbtnEmployeeLeave.TextLine1 = "Employee Leave"
        Me.krbtnEmployeeLeave.ToolTipTitle = "Manage Employee Leave"
        Me.krbtnCompanyActivities.ImageSmall = CType(resources.GetObject("krbtnCompanyActivities.ImageSmall"), System.Drawing.Image)
        Me.krbtnCompanyActivities.TextLine1 = "Company Activities"
        Me.krbtnCompanyActivities.ToolTipTitle = "Company Office Activities"
        Me.krbtnAddHolidays.ImageSmall = CType(resources.GetObject("krbtnAddHolidays.ImageSmall"), System.Drawing.Image)
        Me.krbtnAddHolidays.TextLine1 = "Public Holidays"
        Me.krbtnAddHolidays.ToolTipTitle = "Add Public Holidays"
        Me.krbtnHrEmployeeLeaveSchedule.ImageSmall = CType(resources.GetObject("krbtnHrEmployeeLeaveSchedule.ImageSmall"), System.Drawing.Image)
        Me.krbtnHrEmployeeLeaveSchedule.TextLine1 = "Employee Leave Reports"
        Me.krbtnHrEmployeeLeaveSchedule.ToolTipBody = "Leave related reports"
        Me.krbtnHrEmployeeLeaveSchedule.ToolTipTitle = "Employee Leave Reports"
        Me.krbtnDailyUpdates.ImageSmall = CType(resources.GetObject("krbtnDailyUpdates.ImageSmall"), System.Drawing.Image)
        Me.krbtnDailyUpdates.TextLine1 = "Daily Attendance Report"
        Me.krbtnDailyUpdates.ToolTipTitle = "Daily Attendance Report"
        Me.krbtnEmployeeReports.ImageSmall = CType(resources.GetObject("krbtnEmployeeReports.ImageSmall"), System.Drawing.Image)
        Me.krbtnEmployeeReports.TextLine1 = "Employee Reports"
        Me.krbtnEmployeeReports.ToolTipTitle = "Various Employee Reports"
        Me.KryptonRibbonGroupButton21.ImageSmall = CType(resources.GetObject("KryptonRibbonGroupButton21.ImageSmall"), System.Drawing.Image)
        Me.KryptonRibbonGroupButton21.TextLine1 = "Leave By Date"
        Me.KryptonRibbonGroupButton21.ToolTipTitle = "Employee Leave By Date Report"
        Me.krbtnLeaveCarriedForward.ImageSmall = CType(resources.GetObject("krbtnLeaveCarriedForward.ImageSmall"), System.Drawing.Image)
        Me.krbtnLeaveCarriedForward.TextLine1 = "Leave Carried Forward"
        Me.krbtnLeaveCarriedForward.ToolTipTitle = "Leave Carried Forward"
        Me.krbtnLeaveCarriedForward.Visible = False
        Me.krbtnGrpFixedAssetEntry.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnHRAsset, Me.krbtnHRAssetList, Me.krbtnFixedAssetReport})
        Me.krbtnHRAsset.ImageSmall = CType(resources.GetObject("krbtnHRAsset.ImageSmall"), System.Drawing.Image)
        Me.krbtnHRAsset.TextLine1 = "Asset Entry"
        Me.krbtnHRAsset.ToolTipTitle = "New Fixed Asset Entry"
        Me.krbtnHRAssetList.ImageSmall = CType(resources.GetObject("krbtnHRAssetList.ImageSmall"), System.Drawing.Image)
        Me.krbtnHRAssetList.TextLine1 = "List and Edit Asset"
        Me.krbtnHRAssetList.ToolTipTitle = "List and Edit Fixed Asset"
        Me.krbtnFixedAssetReport.ImageSmall = CType(resources.GetObject("krbtnFixedAssetReport.ImageSmall"), System.Drawing.Image)
        Me.krbtnFixedAssetReport.TextLine1 = "Fixed Asset Report"
        Me.krbtnFixedAssetReport.ToolTipTitle = "Fixed Asset Report"
        Me.krTabShipingReports.Groups.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup() {Me.krmgtMainGrpManagement, Me.KryptonRibbonGroup17, Me.krGrpConsoAdminReports, Me.KryptonRibbonGroup18})
        Me.krTabShipingReports.Text = "SHIPPING REPORTS"
        Me.krmgtMainGrpManagement.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.krMgtGrpSalesRpt, Me.krGrpDashBoard, Me.KryptonRibbonGroupSeparator19, Me.krGrpDocumentation, Me.KryptonRibbonGroupSeparator29, Me.krGrpStaffUpdates})
        Me.krmgtMainGrpManagement.TextLine1 = "Management"
        Me.krMgtGrpSalesRpt.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnSalesbyClient, Me.krbtnExportImport, Me.krbtnThirdPartyTransport, Me.krMgtConsoReport, Me.krMgtbtnAirshipmentReport, Me.krbtnYearlyReports, Me.krbtnMgtMarketingRpt, Me.krbtnDelayedTmnalRel, Me.krbtnAllImportsReport, Me.krbtnAllImportsByJobType})
        Me.krbtnSalesbyClient.ImageSmall = CType(resources.GetObject("krbtnSalesbyClient.ImageSmall"), System.Drawing.Image)
        Me.krbtnSalesbyClient.TextLine1 = "Imports"
        Me.krbtnExportImport.ImageSmall = CType(resources.GetObject("krbtnExportImport.ImageSmall"), System.Drawing.Image)
        Me.krbtnExportImport.TextLine1 = "Exports"
        Me.krbtnThirdPartyTransport.ImageSmall = CType(resources.GetObject("krbtnThirdPartyTransport.ImageSmall"), System.Drawing.Image)
        Me.krbtnThirdPartyTransport.TextLine1 = "Truck Trips"
        Me.krMgtConsoReport.ImageSmall = CType(resources.GetObject("krMgtConsoReport.ImageSmall"), System.Drawing.Image)
        Me.krMgtConsoReport.TextLine1 = "Consol"
        Me.krMgtbtnAirshipmentReport.ImageSmall = CType(resources.GetObject("krMgtbtnAirshipmentReport.ImageSmall"), System.Drawing.Image)
        Me.krMgtbtnAirshipmentReport.TextLine1 = "Air Shipment"
        Me.krbtnYearlyReports.ImageSmall = CType(resources.GetObject("krbtnYearlyReports.ImageSmall"), System.Drawing.Image)
        Me.krbtnYearlyReports.TextLine1 = "Yearly Reports"
        Me.krbtnMgtMarketingRpt.ImageSmall = CType(resources.GetObject("krbtnMgtMarketingRpt.ImageSmall"), System.Drawing.Image)
        Me.krbtnMgtMarketingRpt.TextLine1 = "Marketing"
        Me.krbtnDelayedTmnalRel.ImageSmall = CType(resources.GetObject("krbtnDelayedTmnalRel.ImageSmall"), System.Drawing.Image)
        Me.krbtnDelayedTmnalRel.TextLine1 = "Delayed Tmnal Rel."
        Me.krbtnAllImportsReport.ImageSmall = CType(resources.GetObject("krbtnAllImportsReport.ImageSmall"), System.Drawing.Image)
        Me.krbtnAllImportsReport.TextLine1 = "All Imports & Exports By Year"
        Me.krbtnAllImportsReport.ToolTipTitle = "All Imports & Exports By Year"
        Me.krbtnAllImportsReport.Visible = False
        Me.krbtnAllImportsByJobType.ImageSmall = CType(resources.GetObject("krbtnAllImportsByJobType.ImageSmall"), System.Drawing.Image)
        Me.krbtnAllImportsByJobType.TextLine1 = "All Imports By Job Type"
        Me.krbtnAllImportsByJobType.ToolTipTitle = "All Imports By Job Type"
        Me.krGrpDashBoard.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krMgtbtnDashBoard})
        Me.krMgtbtnDashBoard.ImageLarge = CType(resources.GetObject("krMgtbtnDashBoard.ImageLarge"), System.Drawing.Image)
        Me.krMgtbtnDashBoard.ImageSmall = CType(resources.GetObject("krMgtbtnDashBoard.ImageSmall"), System.Drawing.Image)
        Me.krMgtbtnDashBoard.TextLine1 = "Dashboard"
        Me.krMgtbtnDashBoard.ToolTipBody = "Staff Productivity, Top Clients and Current Documentation Charts"
        Me.krMgtbtnDashBoard.ToolTipTitle = "Recent Jobs Dashboard"
        Me.krGrpDocumentation.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krMgtbtnDocumentation})
        Me.krMgtbtnDocumentation.ImageLarge = CType(resources.GetObject("krMgtbtnDocumentation.ImageLarge"), System.Drawing.Image)
        Me.krMgtbtnDocumentation.ImageSmall = CType(resources.GetObject("krMgtbtnDocumentation.ImageSmall"), System.Drawing.Image)
        Me.krMgtbtnDocumentation.TextLine1 = "Documentation"
        Me.krMgtbtnDocumentation.ToolTipTitle = "Documentation Productivity Report"
        Me.krGrpStaffUpdates.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnStaffUpdates, Me.krbtnPortStaffJobs, Me.krbtnAuditTrail})
        Me.krbtnStaffUpdates.ImageSmall = CType(resources.GetObject("krbtnStaffUpdates.ImageSmall"), System.Drawing.Image)
        Me.krbtnStaffUpdates.TextLine1 = "Staff Updates"
        Me.krbtnStaffUpdates.ToolTipBody = "Updates to the Status of BOLs"
        Me.krbtnStaffUpdates.ToolTipTitle = "Staff BL Tracking Updates"
        Me.krbtnPortStaffJobs.ImageSmall = CType(resources.GetObject("krbtnPortStaffJobs.ImageSmall"), System.Drawing.Image)
        Me.krbtnPortStaffJobs.TextLine1 = "Port Staff Jobs"
        Me.krbtnPortStaffJobs.ToolTipBody = "BOLs / Containers worked on by Port Staff"
        Me.krbtnPortStaffJobs.ToolTipTitle = "Port (Field) Staff Activities"
        Me.krbtnAuditTrail.ImageSmall = CType(resources.GetObject("krbtnAuditTrail.ImageSmall"), System.Drawing.Image)
        Me.krbtnAuditTrail.TextLine1 = "Audit Trail"
        Me.krbtnAuditTrail.ToolTipBody = "System Audit Trails"
        Me.krbtnAuditTrail.ToolTipTitle = "Audit Trails"
        Me.KryptonRibbonGroup17.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.glinesSummary, Me.krGrpDocumentationRpt, Me.KryptonRibbonGroupSeparator33, Me.krgrpAirWaybillReports})
        Me.KryptonRibbonGroup17.TextLine1 = "Shipment Document"
        Me.glinesSummary.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnCustBLSummary, Me.krbtnPeriodicClearingSummary, Me.krbtnJobProgress, Me.krbtnMasterBL, Me.krbtnJobTasks, Me.krBthIssueRpt, Me.krbtnTotalContainers, Me.krbtnContainersReleased, Me.krbtnJobCurrentState, Me.krbtnClientJobPending, Me.krbtnBLEntry, Me.krbtnTrackBLDates, Me.krbtnContainersAtTerminal, Me.krbtnDutyReports, Me.krbtnDepartmentBLs, Me.krbtnSaturdayJobs, Me.krbtnIDFReport})
        Me.krbtnCustBLSummary.ImageSmall = CType(resources.GetObject("krbtnCustBLSummary.ImageSmall"), System.Drawing.Image)
        Me.krbtnCustBLSummary.TextLine1 = "Customer BL Summary"
        Me.krbtnCustBLSummary.ToolTipBody = "Customer BL Summary"
        Me.krbtnCustBLSummary.ToolTipTitle = "Customer BL Summary"
        Me.krbtnPeriodicClearingSummary.ImageSmall = CType(resources.GetObject("krbtnPeriodicClearingSummary.ImageSmall"), System.Drawing.Image)
        Me.krbtnPeriodicClearingSummary.TextLine1 = "List of Jobs (Pending / Done)"
        Me.krbtnPeriodicClearingSummary.ToolTipBody = "List of Jobs (Pending / Done)"
        Me.krbtnPeriodicClearingSummary.ToolTipTitle = "List of Jobs "
        Me.krbtnJobProgress.ImageSmall = CType(resources.GetObject("krbtnJobProgress.ImageSmall"), System.Drawing.Image)
        Me.krbtnJobProgress.TextLine1 = "Current Job Progress"
        Me.krbtnJobProgress.ToolTipBody = "Current Job Progress"
        Me.krbtnJobProgress.ToolTipTitle = "Current Job Progress"
        Me.krbtnMasterBL.ImageSmall = CType(resources.GetObject("krbtnMasterBL.ImageSmall"), System.Drawing.Image)
        Me.krbtnMasterBL.TextLine1 = "Master Shipment Document"
        Me.krbtnMasterBL.ToolTipBody = "Master Shipment Document. BL Details and Tracking"
        Me.krbtnMasterBL.ToolTipTitle = "Master Shipment Document"
        Me.krbtnJobTasks.ImageSmall = CType(resources.GetObject("krbtnJobTasks.ImageSmall"), System.Drawing.Image)
        Me.krbtnJobTasks.TextLine1 = "Job Tasks"
        Me.krbtnJobTasks.ToolTipTitle = "Job Tasks Pending"
        Me.krBthIssueRpt.ImageSmall = CType(resources.GetObject("krBthIssueRpt.ImageSmall"), System.Drawing.Image)
        Me.krBthIssueRpt.TextLine1 = "Issues / To dos"
        Me.krBthIssueRpt.ToolTipTitle = "Issues / To  dos "
        Me.krbtnTotalContainers.ImageSmall = CType(resources.GetObject("krbtnTotalContainers.ImageSmall"), System.Drawing.Image)
        Me.krbtnTotalContainers.TextLine1 = "Total Containers"
        Me.krbtnTotalContainers.ToolTipBody = "Total Containers Imported and Exported withing the ETA period selected"
        Me.krbtnTotalContainers.ToolTipTitle = "Total Containers"
        Me.krbtnContainersReleased.ImageSmall = CType(resources.GetObject("krbtnContainersReleased.ImageSmall"), System.Drawing.Image)
        Me.krbtnContainersReleased.TextLine1 = "Shipment Cleared"
        Me.krbtnContainersReleased.ToolTipBody = "This will list Clients BL/AWB, Package, No. of containers, date cleared, staff"
        Me.krbtnContainersReleased.ToolTipTitle = "Containers Cleared Breakdown"
        Me.krbtnJobCurrentState.ImageSmall = CType(resources.GetObject("krbtnJobCurrentState.ImageSmall"), System.Drawing.Image)
        Me.krbtnJobCurrentState.TextLine1 = "Jobs Current State"
        Me.krbtnJobCurrentState.ToolTipTitle = "Current Job Updates"
        Me.krbtnClientJobPending.ImageSmall = CType(resources.GetObject("krbtnClientJobPending.ImageSmall"), System.Drawing.Image)
        Me.krbtnClientJobPending.TextLine1 = "Client Pending BLs"
        Me.krbtnClientJobPending.ToolTipBody = "All BLs not delivered , Awaiting Vessel or in port"
        Me.krbtnClientJobPending.ToolTipTitle = "Client Pending BLs"
        Me.krbtnBLEntry.ImageSmall = CType(resources.GetObject("krbtnBLEntry.ImageSmall"), System.Drawing.Image)
        Me.krbtnBLEntry.TextLine1 = "BL Entries"
        Me.krbtnBLEntry.ToolTipTitle = "New BL Entries"
        Me.krbtnTrackBLDates.ImageSmall = CType(resources.GetObject("krbtnTrackBLDates.ImageSmall"), System.Drawing.Image)
        Me.krbtnTrackBLDates.TextLine1 = "Track BL Dates"
        Me.krbtnTrackBLDates.ToolTipTitle = "Pending BLs By Date"
        Me.krbtnContainersAtTerminal.ImageSmall = CType(resources.GetObject("krbtnContainersAtTerminal.ImageSmall"), System.Drawing.Image)
        Me.krbtnContainersAtTerminal.TextLine1 = "Terminal Containers"
        Me.krbtnContainersAtTerminal.ToolTipTitle = "No. of Containers at Terminals"
        Me.krbtnDutyReports.ImageSmall = CType(resources.GetObject("krbtnDutyReports.ImageSmall"), System.Drawing.Image)
        Me.krbtnDutyReports.TextLine1 = "Bill of Entry"
        Me.krbtnDutyReports.ToolTipTitle = "Duty | Duty Offenses | Vehicle Duty"
        Me.krbtnDepartmentBLs.ImageSmall = CType(resources.GetObject("krbtnDepartmentBLs.ImageSmall"), System.Drawing.Image)
        Me.krbtnDepartmentBLs.TextLine1 = "Dept BLs"
        Me.krbtnDepartmentBLs.ToolTipTitle = "BLs Initiated By Depts"
        Me.krbtnSaturdayJobs.ImageSmall = CType(resources.GetObject("krbtnSaturdayJobs.ImageSmall"), System.Drawing.Image)
        Me.krbtnSaturdayJobs.TextLine1 = "Saturday Jobs"
        Me.krbtnSaturdayJobs.ToolTipTitle = "Saturday Jobs"
        Me.krbtnIDFReport.ImageSmall = CType(resources.GetObject("krbtnIDFReport.ImageSmall"), System.Drawing.Image)
        Me.krbtnIDFReport.TextLine1 = "IDFs"
        Me.krbtnIDFReport.ToolTipBody = "IDFs Generated"
        Me.krbtnIDFReport.ToolTipTitle = "IDF"
        Me.krGrpDocumentationRpt.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnDocumentationRpt, Me.btnPendingDocumentation})
        Me.krbtnDocumentationRpt.ImageSmall = CType(resources.GetObject("krbtnDocumentationRpt.ImageSmall"), System.Drawing.Image)
        Me.krbtnDocumentationRpt.TextLine1 = "Documentation"
        Me.krbtnDocumentationRpt.ToolTipTitle = "Documentation Productivity Report"
        Me.btnPendingDocumentation.ImageSmall = CType(resources.GetObject("btnPendingDocumentation.ImageSmall"), System.Drawing.Image)
        Me.btnPendingDocumentation.TextLine1 = "Docs BL Updates"
        Me.krgrpAirWaybillReports.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnAirwaybillList})
        Me.krbtnAirwaybillList.ImageSmall = CType(resources.GetObject("krbtnAirwaybillList.ImageSmall"), System.Drawing.Image)
        Me.krbtnAirwaybillList.TextLine1 = "Air Waybills"
        Me.krbtnAirwaybillList.ToolTipTitle = "List of Air Waybills"
        Me.krGrpConsoAdminReports.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.krbtnGrpDelOrderRpt, Me.krbtnGrpBillOfLadingRpt, Me.KryptonRibbonGroupLines20})
        Me.krGrpConsoAdminReports.TextLine1 = "Consolidation / Letters"
        Me.krGrpConsoAdminReports.Visible = False
        Me.krbtnGrpDelOrderRpt.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnInteDelOrderLX300, Me.krbtnTermDelOrderLX300, Me.krbtnBillOfLadingVersion1, Me.krbtnBillOfLadingVersion2})
        Me.krbtnInteDelOrderLX300.ImageSmall = CType(resources.GetObject("krbtnInteDelOrderLX300.ImageSmall"), System.Drawing.Image)
        Me.krbtnInteDelOrderLX300.TextLine1 = "Int. Del. Order"
        Me.krbtnInteDelOrderLX300.ToolTipTitle = "Int. Del. Order"
        Me.krbtnTermDelOrderLX300.ImageSmall = CType(resources.GetObject("krbtnTermDelOrderLX300.ImageSmall"), System.Drawing.Image)
        Me.krbtnTermDelOrderLX300.TextLine1 = "Term. Del. Order"
        Me.krbtnTermDelOrderLX300.ToolTipTitle = "Term. Del. Order"
        Me.krbtnBillOfLadingVersion1.ImageSmall = CType(resources.GetObject("krbtnBillOfLadingVersion1.ImageSmall"), System.Drawing.Image)
        Me.krbtnBillOfLadingVersion1.TextLine1 = "BL1"
        Me.krbtnBillOfLadingVersion1.ToolTipTitle = "HouseBL 1"
        Me.krbtnBillOfLadingVersion2.ImageSmall = CType(resources.GetObject("krbtnBillOfLadingVersion2.ImageSmall"), System.Drawing.Image)
        Me.krbtnBillOfLadingVersion2.TextLine1 = "BL2"
        Me.krbtnBillOfLadingVersion2.ToolTipTitle = "HouseBL 2"
        Me.krbtnGrpBillOfLadingRpt.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnDemurrageWaiver, Me.krbtnUndertakingLetter, Me.krbtnLetterss})
        Me.krbtnGrpBillOfLadingRpt.Visible = False
        Me.krbtnDemurrageWaiver.ImageSmall = CType(resources.GetObject("krbtnDemurrageWaiver.ImageSmall"), System.Drawing.Image)
        Me.krbtnDemurrageWaiver.TextLine1 = "."
        Me.krbtnDemurrageWaiver.ToolTipTitle = "Demurrage Leter"
        Me.krbtnUndertakingLetter.ImageSmall = CType(resources.GetObject("krbtnUndertakingLetter.ImageSmall"), System.Drawing.Image)
        Me.krbtnUndertakingLetter.TextLine1 = "."
        Me.krbtnUndertakingLetter.ToolTipTitle = "Letter (Undertaking)"
        Me.krbtnLetterss.ImageSmall = CType(resources.GetObject("krbtnLetterss.ImageSmall"), System.Drawing.Image)
        Me.krbtnLetterss.TextLine1 = "."
        Me.krbtnLetterss.ToolTipTitle = "Varous Letters"
        Me.KryptonRibbonGroupLines20.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnDeliveryNotes, Me.krbtnImportTally, Me.krbtnIDF, Me.krbtnPackageCollection, Me.krbtnExWarehousing, Me.krbtnWarehousePackages})
        Me.krbtnDeliveryNotes.ImageSmall = CType(resources.GetObject("krbtnDeliveryNotes.ImageSmall"), System.Drawing.Image)
        Me.krbtnDeliveryNotes.TextLine1 = "."
        Me.krbtnDeliveryNotes.ToolTipTitle = "Internal Delivery Note"
        Me.krbtnImportTally.ImageSmall = CType(resources.GetObject("krbtnImportTally.ImageSmall"), System.Drawing.Image)
        Me.krbtnImportTally.TextLine1 = "Import Tally"
        Me.krbtnImportTally.ToolTipTitle = "Import Tally"
        Me.krbtnIDF.ImageSmall = CType(resources.GetObject("krbtnIDF.ImageSmall"), System.Drawing.Image)
        Me.krbtnIDF.TextLine1 = "IDFs"
        Me.krbtnIDF.ToolTipTitle = "IDFs"
        Me.krbtnPackageCollection.ImageSmall = CType(resources.GetObject("krbtnPackageCollection.ImageSmall"), System.Drawing.Image)
        Me.krbtnPackageCollection.TextLine1 = "Package Collection Form"
        Me.krbtnPackageCollection.ToolTipTitle = "Package Collection Form"
        Me.krbtnExWarehousing.ImageSmall = CType(resources.GetObject("krbtnExWarehousing.ImageSmall"), System.Drawing.Image)
        Me.krbtnExWarehousing.TextLine1 = "W/H Pkgs Rem."
        Me.krbtnExWarehousing.ToolTipTitle = "Warehouse Pkg  Removal"
        Me.krbtnWarehousePackages.ImageSmall = CType(resources.GetObject("krbtnWarehousePackages.ImageSmall"), System.Drawing.Image)
        Me.krbtnWarehousePackages.TextLine1 = "W/H Pkgs"
        Me.krbtnWarehousePackages.ToolTipTitle = "Warehouse Packages"
        Me.krTabFinancialReports.Groups.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup() {Me.krGrpExpenses, Me.krGrpBLAccountingReports, Me.krGrpFinancialReports, Me.KryptonRibbonGroup19, Me.KryptonRibbonGroup22})
        Me.krTabFinancialReports.Text = "ACCOUNTING REPORTS"
        Me.krTabFinancialReports.Visible = False
        Me.krGrpExpenses.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupLines21})
        Me.krGrpExpenses.TextLine1 = "Expenses"
        Me.KryptonRibbonGroupLines21.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnDailySummaryFloats, Me.krbtnDailySummary, Me.krbtnExpBreakdown, Me.krbtnPettyCashBk, Me.krbtnDayBooks, Me.krbtnCompExpRpt, Me.krbtnCashRequests, Me.krbtnAllExpenses})
        Me.krbtnDailySummaryFloats.ImageSmall = CType(resources.GetObject("krbtnDailySummaryFloats.ImageSmall"), System.Drawing.Image)
        Me.krbtnDailySummaryFloats.TextLine1 = "Daily Floats"
        Me.krbtnDailySummaryFloats.ToolTipTitle = "Daily Floats"
        Me.krbtnDailySummary.ImageSmall = CType(resources.GetObject("krbtnDailySummary.ImageSmall"), System.Drawing.Image)
        Me.krbtnDailySummary.TextLine1 = "All Petty Cash"
        Me.krbtnDailySummary.ToolTipTitle = "All Petty Cash"
        Me.krbtnExpBreakdown.ImageSmall = CType(resources.GetObject("krbtnExpBreakdown.ImageSmall"), System.Drawing.Image)
        Me.krbtnExpBreakdown.TextLine1 = "Petty Cash Breakdown"
        Me.krbtnExpBreakdown.ToolTipTitle = "Petty Cash Breakdown"
        Me.krbtnPettyCashBk.ImageSmall = CType(resources.GetObject("krbtnPettyCashBk.ImageSmall"), System.Drawing.Image)
        Me.krbtnPettyCashBk.TextLine1 = " PettyCash Book"
        Me.krbtnPettyCashBk.ToolTipTitle = " PettyCash Book"
        Me.krbtnDayBooks.ImageSmall = CType(resources.GetObject("krbtnDayBooks.ImageSmall"), System.Drawing.Image)
        Me.krbtnDayBooks.TextLine1 = "P.Cash Credit Trans."
        Me.krbtnDayBooks.ToolTipTitle = "P.Cash Credit Trans."
        Me.krbtnCompExpRpt.ImageSmall = CType(resources.GetObject("krbtnCompExpRpt.ImageSmall"), System.Drawing.Image)
        Me.krbtnCompExpRpt.TextLine1 = "General Expenses"
        Me.krbtnCompExpRpt.ToolTipTitle = "General Expenses"
        Me.krbtnCashRequests.ImageSmall = CType(resources.GetObject("krbtnCashRequests.ImageSmall"), System.Drawing.Image)
        Me.krbtnCashRequests.TextLine1 = "Petty Cash Requests"
        Me.krbtnCashRequests.ToolTipTitle = "Petty Cash Requests"
        Me.krbtnAllExpenses.ImageSmall = CType(resources.GetObject("krbtnAllExpenses.ImageSmall"), System.Drawing.Image)
        Me.krbtnAllExpenses.TextLine1 = "BL/Client Expenses"
        Me.krbtnAllExpenses.ToolTipTitle = "BL/Client Expense Transactions"
        Me.krGrpBLAccountingReports.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupLines22})
        Me.krGrpBLAccountingReports.TextLine1 = "CUSTOMER / RECEIVABLES"
        Me.KryptonRibbonGroupLines22.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnExpensesDisbursements, Me.krbtnCustomerStatement, Me.krbtnHouseIncomeExpenses, Me.krbtnContainerDisSum, Me.krbtnBLIncExp, Me.krbtnTSales, Me.krbtnSaleExpAnalysis, Me.krbtnClearingDebtors, Me.krbtnClearingOpenInvoices, Me.krbtnInvoicesByPeriod, Me.krbtnOpenInvoicesByClient, Me.krbtnOtherIncomeRpt, Me.krbtnInvoiceAge, Me.krbtnDriverAllowances})
        Me.krbtnExpensesDisbursements.ImageSmall = CType(resources.GetObject("krbtnExpensesDisbursements.ImageSmall"), System.Drawing.Image)
        Me.krbtnExpensesDisbursements.TextLine1 = "Disbursements"
        Me.krbtnExpensesDisbursements.ToolTipTitle = "Expenses & Disbursements"
        Me.krbtnCustomerStatement.ImageSmall = CType(resources.GetObject("krbtnCustomerStatement.ImageSmall"), System.Drawing.Image)
        Me.krbtnCustomerStatement.TextLine1 = "Customer Statement"
        Me.krbtnCustomerStatement.ToolTipTitle = "Customer Statement"
        Me.krbtnHouseIncomeExpenses.ImageSmall = CType(resources.GetObject("krbtnHouseIncomeExpenses.ImageSmall"), System.Drawing.Image)
        Me.krbtnHouseIncomeExpenses.TextLine1 = "Job Profitability Analysis"
        Me.krbtnHouseIncomeExpenses.ToolTipTitle = "Job Profitability Analysis"
        Me.krbtnContainerDisSum.ImageSmall = CType(resources.GetObject("krbtnContainerDisSum.ImageSmall"), System.Drawing.Image)
        Me.krbtnContainerDisSum.TextLine1 = "BL Expenses Summary"
        Me.krbtnContainerDisSum.ToolTipTitle = "Container Expenses Summary"
        Me.krbtnContainerDisSum.Visible = False
        Me.krbtnBLIncExp.ImageSmall = CType(resources.GetObject("krbtnBLIncExp.ImageSmall"), System.Drawing.Image)
        Me.krbtnBLIncExp.TextLine1 = "BL/AWB Income & Expenditure"
        Me.krbtnBLIncExp.ToolTipTitle = "BL/AWB Clearing Income && Expenditure"
        Me.krbtnTSales.ImageSmall = CType(resources.GetObject("krbtnTSales.ImageSmall"), System.Drawing.Image)
        Me.krbtnTSales.TextLine1 = "Vehicle Sales / Expenses"
        Me.krbtnTSales.ToolTipTitle = "Vehicle Sales and Expenses"
        Me.krbtnSaleExpAnalysis.ImageSmall = CType(resources.GetObject("krbtnSaleExpAnalysis.ImageSmall"), System.Drawing.Image)
        Me.krbtnSaleExpAnalysis.TextLine1 = "Destination Sales"
        Me.krbtnSaleExpAnalysis.ToolTipTitle = "Destination Sales"
        Me.krbtnClearingDebtors.ImageSmall = CType(resources.GetObject("krbtnClearingDebtors.ImageSmall"), System.Drawing.Image)
        Me.krbtnClearingDebtors.TextLine1 = "Debtors"
        Me.krbtnClearingDebtors.ToolTipBody = "People who owe the company"
        Me.krbtnClearingDebtors.ToolTipTitle = "Debtors"
        Me.krbtnClearingOpenInvoices.ImageSmall = CType(resources.GetObject("krbtnClearingOpenInvoices.ImageSmall"), System.Drawing.Image)
        Me.krbtnClearingOpenInvoices.TextLine1 = "Open Invoices"
        Me.krbtnClearingOpenInvoices.ToolTipBody = "Invoices still pending for clearing services"
        Me.krbtnClearingOpenInvoices.ToolTipTitle = "Open Invoices - Clearing Jobs"
        Me.krbtnInvoicesByPeriod.ImageSmall = CType(resources.GetObject("krbtnInvoicesByPeriod.ImageSmall"), System.Drawing.Image)
        Me.krbtnInvoicesByPeriod.TextLine1 = "Invoices"
        Me.krbtnInvoicesByPeriod.ToolTipBody = "List Invoices by Period"
        Me.krbtnInvoicesByPeriod.ToolTipTitle = "Invoices by Period"
        Me.krbtnOpenInvoicesByClient.ImageSmall = CType(resources.GetObject("krbtnOpenInvoicesByClient.ImageSmall"), System.Drawing.Image)
        Me.krbtnOpenInvoicesByClient.TextLine1 = "Open Invoices By Client"
        Me.krbtnOpenInvoicesByClient.ToolTipTitle = "Open Invoices By Client"
        Me.krbtnOtherIncomeRpt.ImageSmall = CType(resources.GetObject("krbtnOtherIncomeRpt.ImageSmall"), System.Drawing.Image)
        Me.krbtnOtherIncomeRpt.TextLine1 = "Other Income"
        Me.krbtnOtherIncomeRpt.ToolTipTitle = "Other Income"
        Me.krbtnInvoiceAge.ImageSmall = CType(resources.GetObject("krbtnInvoiceAge.ImageSmall"), System.Drawing.Image)
        Me.krbtnInvoiceAge.TextLine1 = "Invoice Age"
        Me.krbtnInvoiceAge.ToolTipBody = "Debtors by Age"
        Me.krbtnInvoiceAge.ToolTipTitle = "Invoice Age Report"
        Me.krbtnDriverAllowances.ImageSmall = CType(resources.GetObject("krbtnDriverAllowances.ImageSmall"), System.Drawing.Image)
        Me.krbtnDriverAllowances.TextLine1 = "Interchange Allowances"
        Me.krbtnDriverAllowances.ToolTipTitle = "Interchange Allowances"
        Me.krbtnDriverAllowances.Visible = False
        Me.krGrpFinancialReports.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.GrpFinancialMgtReports, Me.KryptonRibbonGroupLines40})
        Me.krGrpFinancialReports.TextLine1 = "COMPANY FINANCIALS"
        Me.GrpFinancialMgtReports.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnBalanceSheet, Me.krbtnIncomeStatement, Me.krbtnDebtors, Me.krbtnBankStatement, Me.krbtnOpenInvoices, Me.krbtnFixedAssets, Me.krbtnProfitLoss, Me.krbtnGroupYearExpenses, Me.krbtnCashFlowStatement, Me.krbtnCustomerTurnover, Me.krbtnClientPayments, Me.krbtnMarginsTransactions})
        Me.krbtnBalanceSheet.ImageSmall = CType(resources.GetObject("krbtnBalanceSheet.ImageSmall"), System.Drawing.Image)
        Me.krbtnBalanceSheet.TextLine1 = "Balance Sheet"
        Me.krbtnBalanceSheet.ToolTipTitle = "Balance Sheet"
        Me.krbtnIncomeStatement.ImageSmall = CType(resources.GetObject("krbtnIncomeStatement.ImageSmall"), System.Drawing.Image)
        Me.krbtnIncomeStatement.TextLine1 = "Income Statement"
        Me.krbtnIncomeStatement.ToolTipTitle = "Income Statement"
        Me.krbtnDebtors.ImageSmall = CType(resources.GetObject("krbtnDebtors.ImageSmall"), System.Drawing.Image)
        Me.krbtnDebtors.TextLine1 = "Debtors"
        Me.krbtnDebtors.ToolTipTitle = "Debtors"
        Me.krbtnBankStatement.ImageSmall = CType(resources.GetObject("krbtnBankStatement.ImageSmall"), System.Drawing.Image)
        Me.krbtnBankStatement.TextLine1 = "Bank Statement"
        Me.krbtnBankStatement.ToolTipTitle = "Bank Statement"
        Me.krbtnOpenInvoices.ImageSmall = CType(resources.GetObject("krbtnOpenInvoices.ImageSmall"), System.Drawing.Image)
        Me.krbtnOpenInvoices.TextLine1 = "Open Invoices"
        Me.krbtnOpenInvoices.ToolTipTitle = "Open Invoices"
        Me.krbtnFixedAssets.ImageSmall = CType(resources.GetObject("krbtnFixedAssets.ImageSmall"), System.Drawing.Image)
        Me.krbtnFixedAssets.TextLine1 = "Fixed Assets"
        Me.krbtnFixedAssets.ToolTipTitle = "Fixed Assets"
        Me.krbtnProfitLoss.ImageSmall = CType(resources.GetObject("krbtnProfitLoss.ImageSmall"), System.Drawing.Image)
        Me.krbtnProfitLoss.TextLine1 = "Monthly Profit & Loss"
        Me.krbtnProfitLoss.ToolTipTitle = "Profit & Loss By Period"
        Me.krbtnGroupYearExpenses.ImageSmall = CType(resources.GetObject("krbtnGroupYearExpenses.ImageSmall"), System.Drawing.Image)
        Me.krbtnGroupYearExpenses.TextLine1 = "Detailed Year Expenses"
        Me.krbtnGroupYearExpenses.ToolTipBody = "Detailed Year Expenses By Month"
        Me.krbtnGroupYearExpenses.ToolTipTitle = "Detailed Year Expenses"
        Me.krbtnCashFlowStatement.ImageSmall = CType(resources.GetObject("krbtnCashFlowStatement.ImageSmall"), System.Drawing.Image)
        Me.krbtnCashFlowStatement.TextLine1 = "Cash flow Statement"
        Me.krbtnCashFlowStatement.ToolTipTitle = "Cash flow Statement"
        Me.krbtnCustomerTurnover.ImageSmall = CType(resources.GetObject("krbtnCustomerTurnover.ImageSmall"), System.Drawing.Image)
        Me.krbtnCustomerTurnover.TextLine1 = "Customer Turnover"
        Me.krbtnCustomerTurnover.ToolTipTitle = "Customer Turnover"
        Me.krbtnClientPayments.ImageSmall = CType(resources.GetObject("krbtnClientPayments.ImageSmall"), System.Drawing.Image)
        Me.krbtnClientPayments.TextLine1 = "Client Payments"
        Me.krbtnClientPayments.ToolTipTitle = "Client Payments"
        Me.krbtnMarginsTransactions.ImageSmall = CType(resources.GetObject("krbtnMarginsTransactions.ImageSmall"), System.Drawing.Image)
        Me.krbtnMarginsTransactions.TextLine1 = "Margins Transactions"
        Me.krbtnMarginsTransactions.ToolTipTitle = "Margins Transactions"
        Me.KryptonRibbonGroupLines40.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnACTransactions, Me.kbtnTrialBalance1})
        Me.krbtnACTransactions.ImageSmall = CType(resources.GetObject("krbtnACTransactions.ImageSmall"), System.Drawing.Image)
        Me.krbtnACTransactions.TextLine1 = "A/C Transactions"
        Me.krbtnACTransactions.ToolTipTitle = "A/C and Ledger Transactions"
        Me.kbtnTrialBalance1.ImageSmall = CType(resources.GetObject("kbtnTrialBalance1.ImageSmall"), System.Drawing.Image)
        Me.kbtnTrialBalance1.TextLine1 = "Trial Balance"
        Me.kbtnTrialBalance1.ToolTipTitle = "Trial Balance"
        Me.KryptonRibbonGroup19.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupLines51})
        Me.KryptonRibbonGroup19.TextLine1 = "VENDORS"
        Me.KryptonRibbonGroupLines51.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnVendorStatement1, Me.krbtnVendorAgeReport1, Me.krbtnBillsBalancesList})
        Me.krbtnVendorStatement1.ImageSmall = CType(resources.GetObject("krbtnVendorStatement1.ImageSmall"), System.Drawing.Image)
        Me.krbtnVendorStatement1.TextLine1 = "Vendor Statement"
        Me.krbtnVendorStatement1.ToolTipTitle = "Vendor Statement"
        Me.krbtnVendorAgeReport1.ImageSmall = CType(resources.GetObject("krbtnVendorAgeReport1.ImageSmall"), System.Drawing.Image)
    End Sub

End Class
