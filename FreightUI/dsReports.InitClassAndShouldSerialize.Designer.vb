Partial Public Class dsReports
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsReports"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsReports.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabledtPackageCollection = New dtPackageCollectionDataTable()
        MyBase.Tables.Add(Me.tabledtPackageCollection)
        Me.tabledtDailyReport = New dtDailyReportDataTable()
        MyBase.Tables.Add(Me.tabledtDailyReport)
        Me.tabledtSubmissionLetter = New dtSubmissionLetterDataTable()
        MyBase.Tables.Add(Me.tabledtSubmissionLetter)
        Me.tabledtLetterUser = New dtLetterUserDataTable()
        MyBase.Tables.Add(Me.tabledtLetterUser)
        Me.tabledtWayBill = New dtWayBillDataTable()
        MyBase.Tables.Add(Me.tabledtWayBill)
        Me.tabledtUnstuffingLetter = New dtUnstuffingLetterDataTable()
        MyBase.Tables.Add(Me.tabledtUnstuffingLetter)
        Me.tabledtContainerContents = New dtContainerContentsDataTable()
        MyBase.Tables.Add(Me.tabledtContainerContents)
        Me.tabledtReference = New dtReferenceDataTable()
        MyBase.Tables.Add(Me.tabledtReference)
        Me.tabledtUndertaking = New dtUndertakingDataTable()
        MyBase.Tables.Add(Me.tabledtUndertaking)
        Me.tabledtWarehouse = New dtWarehouseDataTable()
        MyBase.Tables.Add(Me.tabledtWarehouse)
        Me.tabledtWaiver = New dtWaiverDataTable()
        MyBase.Tables.Add(Me.tabledtWaiver)
        Me.tabledtDemurageDays = New dtDemurageDaysDataTable()
        MyBase.Tables.Add(Me.tabledtDemurageDays)
        Me.tabledtClearPartial = New dtClearPartialDataTable()
        MyBase.Tables.Add(Me.tabledtClearPartial)
        Me.tabledtPartialContainers = New dtPartialContainersDataTable()
        MyBase.Tables.Add(Me.tabledtPartialContainers)
        Me.tabledtWaiverShipLine = New dtWaiverShipLineDataTable()
        MyBase.Tables.Add(Me.tabledtWaiverShipLine)
        Me.tabledtAgentRefunds = New dtAgentRefundsDataTable()
        MyBase.Tables.Add(Me.tabledtAgentRefunds)
        Me.tabledtShippingLineRefunds = New dtShippingLineRefundsDataTable()
        MyBase.Tables.Add(Me.tabledtShippingLineRefunds)
        Me.tabledtCompanyAgentDeposits = New dtCompanyAgentDepositsDataTable()
        MyBase.Tables.Add(Me.tabledtCompanyAgentDeposits)
        Me.tabledtCompanyAgentRefunds = New dtCompanyAgentRefundsDataTable()
        MyBase.Tables.Add(Me.tabledtCompanyAgentRefunds)
        Me.tabledtCompanyShipLineDeposits = New dtCompanyShipLineDepositsDataTable()
        MyBase.Tables.Add(Me.tabledtCompanyShipLineDeposits)
        Me.tabledtCompanyShipLinetRefunds = New dtCompanyShipLinetRefundsDataTable()
        MyBase.Tables.Add(Me.tabledtCompanyShipLinetRefunds)
        Me.tabledtDepositRefundBalance = New dtDepositRefundBalanceDataTable()
        MyBase.Tables.Add(Me.tabledtDepositRefundBalance)
        Me.tabledtDateofIssue = New dtDateofIssueDataTable()
        MyBase.Tables.Add(Me.tabledtDateofIssue)
        Me.tabledtCustomerSales = New dtCustomerSalesDataTable()
        MyBase.Tables.Add(Me.tabledtCustomerSales)
        Me.tabledtContainerContents1 = New dtContainerContents1DataTable()
        MyBase.Tables.Add(Me.tabledtContainerContents1)
        Me.tabledtChargesLedger = New dtChargesLedgerDataTable()
        MyBase.Tables.Add(Me.tabledtChargesLedger)
        Me.tabledtExportDrivers = New dtExportDriversDataTable()
        MyBase.Tables.Add(Me.tabledtExportDrivers)
        Me.tabledtVehicleExpenses = New dtVehicleExpensesDataTable()
        MyBase.Tables.Add(Me.tabledtVehicleExpenses)
        Me.tabledtVehicleProfit = New dtVehicleProfitDataTable()
        MyBase.Tables.Add(Me.tabledtVehicleProfit)
        Me.tabledtTransportCustomerProfit = New dtTransportCustomerProfitDataTable()
        MyBase.Tables.Add(Me.tabledtTransportCustomerProfit)
        Me.tabledtCustomerExpenses = New dtCustomerExpensesDataTable()
        MyBase.Tables.Add(Me.tabledtCustomerExpenses)
        Me.tabledtTransportSales = New dtTransportSalesDataTable()
        MyBase.Tables.Add(Me.tabledtTransportSales)
        Me.tabledtTotalExports = New dtTotalExportsDataTable()
        MyBase.Tables.Add(Me.tabledtTotalExports)
        Me.tabledtInvoiceTaxes = New dtInvoiceTaxesDataTable()
        MyBase.Tables.Add(Me.tabledtInvoiceTaxes)
        Me.tabledtDebtors = New dtDebtorsDataTable()
        MyBase.Tables.Add(Me.tabledtDebtors)
        Me.tabledtBankAccount = New dtBankAccountDataTable()
        MyBase.Tables.Add(Me.tabledtBankAccount)
        Me.tabledtCompanyDetails = New dtCompanyDetailsDataTable()
        MyBase.Tables.Add(Me.tabledtCompanyDetails)
        Me.tabledtCashAccountBF = New dtCashAccountBFDataTable()
        MyBase.Tables.Add(Me.tabledtCashAccountBF)
        Me.tabledtDates = New dtDatesDataTable()
        MyBase.Tables.Add(Me.tabledtDates)
        Me.tabledtPettyCashVoucher = New dtPettyCashVoucherDataTable()
        MyBase.Tables.Add(Me.tabledtPettyCashVoucher)
        Me.tabledtCompanyDetails1 = New dtCompanyDetails1DataTable()
        MyBase.Tables.Add(Me.tabledtCompanyDetails1)
        Me.tabledtBankName = New dtBankNameDataTable()
        MyBase.Tables.Add(Me.tabledtBankName)
        Me.tabledtBankTransactions1 = New dtBankTransactions1DataTable()
        MyBase.Tables.Add(Me.tabledtBankTransactions1)
        Me.tabledtBankTransactions = New dtBankTransactionsDataTable()
        MyBase.Tables.Add(Me.tabledtBankTransactions)
        Me.tabledtCurrency2 = New dtCurrency2DataTable()
        MyBase.Tables.Add(Me.tabledtCurrency2)
        Me.tabledtCurrency = New dtCurrencyDataTable()
        MyBase.Tables.Add(Me.tabledtCurrency)
        Me.tabledtTrialBalance = New dtTrialBalanceDataTable()
        MyBase.Tables.Add(Me.tabledtTrialBalance)
        Me.tabledtAccountingPeriod = New dtAccountingPeriodDataTable()
        MyBase.Tables.Add(Me.tabledtAccountingPeriod)
        Me.tabledtBalanceSheet = New dtBalanceSheetDataTable()
        MyBase.Tables.Add(Me.tabledtBalanceSheet)
        Me.tabledtDebtors1 = New dtDebtors1DataTable()
        MyBase.Tables.Add(Me.tabledtDebtors1)
        Me.tabledtBankAccount1 = New dtBankAccount1DataTable()
        MyBase.Tables.Add(Me.tabledtBankAccount1)
        Me.tabledtBankName1 = New dtBankName1DataTable()
        MyBase.Tables.Add(Me.tabledtBankName1)
        Me.tabledtBalanceSheetAssets = New dtBalanceSheetAssetsDataTable()
        MyBase.Tables.Add(Me.tabledtBalanceSheetAssets)
        Me.tabledtBalanceSheetProfit = New dtBalanceSheetProfitDataTable()
        MyBase.Tables.Add(Me.tabledtBalanceSheetProfit)
        Me.tabledtBalanceSheetEquity = New dtBalanceSheetEquityDataTable()
        MyBase.Tables.Add(Me.tabledtBalanceSheetEquity)
        Me.tabledtBalanceSheetLiability = New dtBalanceSheetLiabilityDataTable()
        MyBase.Tables.Add(Me.tabledtBalanceSheetLiability)
        Me.tabledtBillOfLading = New dtBillOfLadingDataTable()
        MyBase.Tables.Add(Me.tabledtBillOfLading)
        Me.tabledtContainers = New dtContainersDataTable()
        MyBase.Tables.Add(Me.tabledtContainers)
        Me.tabledtTitle = New dtTitleDataTable()
        MyBase.Tables.Add(Me.tabledtTitle)
        Me.tabledtTrackingEvents = New dtTrackingEventsDataTable()
        MyBase.Tables.Add(Me.tabledtTrackingEvents)
        Me.tabledtFumigation = New dtFumigationDataTable()
        MyBase.Tables.Add(Me.tabledtFumigation)
        Me.tabledtInvoiceCurrency = New dtInvoiceCurrencyDataTable()
        MyBase.Tables.Add(Me.tabledtInvoiceCurrency)
        Me.tabledtInvoiceDetailsCurrency = New dtInvoiceDetailsCurrencyDataTable()
        MyBase.Tables.Add(Me.tabledtInvoiceDetailsCurrency)
        Me.tabledtCurrency1 = New dtCurrency1DataTable()
        MyBase.Tables.Add(Me.tabledtCurrency1)
        Me.tabledtDiscount = New dtDiscountDataTable()
        MyBase.Tables.Add(Me.tabledtDiscount)
        Me.tabledtCurRate = New dtCurRateDataTable()
        MyBase.Tables.Add(Me.tabledtCurRate)
        Me.tabledtInvoiceTerms = New dtInvoiceTermsDataTable()
        MyBase.Tables.Add(Me.tabledtInvoiceTerms)
        Me.tabledtAccountBF = New dtAccountBFDataTable()
        MyBase.Tables.Add(Me.tabledtAccountBF)
        Me.tabledtYardContainer = New dtYardContainerDataTable()
        MyBase.Tables.Add(Me.tabledtYardContainer)
        Me.tabledtClients = New dtClientsDataTable()
        MyBase.Tables.Add(Me.tabledtClients)
        Me.tabledtBankCurrency = New dtBankCurrencyDataTable()
        MyBase.Tables.Add(Me.tabledtBankCurrency)
        Me._tabledtCompanydetails = New _dtCompanydetailsDataTable()
        MyBase.Tables.Add(Me._tabledtCompanydetails)
        Me.tabledtPackageItems = New dtPackageItemsDataTable()
        MyBase.Tables.Add(Me.tabledtPackageItems)
        Me.tabledtFixedAssets = New dtFixedAssetsDataTable()
        MyBase.Tables.Add(Me.tabledtFixedAssets)
        Me.tabledtProjectTasks = New dtProjectTasksDataTable()
        MyBase.Tables.Add(Me.tabledtProjectTasks)
        Me.tabledtIssues = New dtIssuesDataTable()
        MyBase.Tables.Add(Me.tabledtIssues)
        Me.tabledtVehicleExpenseSummary = New dtVehicleExpenseSummaryDataTable()
        MyBase.Tables.Add(Me.tabledtVehicleExpenseSummary)
        Me.tabledtTotalContainers = New dtTotalContainersDataTable()
        MyBase.Tables.Add(Me.tabledtTotalContainers)
        Me.tabledtContainersReleased = New dtContainersReleasedDataTable()
        MyBase.Tables.Add(Me.tabledtContainersReleased)
        Me.tabledtTransportPaymentRequest = New dtTransportPaymentRequestDataTable()
        MyBase.Tables.Add(Me.tabledtTransportPaymentRequest)
        Me.tabledtTransportInsideTrucks = New dtTransportInsideTrucksDataTable()
        MyBase.Tables.Add(Me.tabledtTransportInsideTrucks)
        Me.tabledtTransportOutsideTrucks = New dtTransportOutsideTrucksDataTable()
        MyBase.Tables.Add(Me.tabledtTransportOutsideTrucks)
        Me.tabledtEmployee = New dtEmployeeDataTable()
        MyBase.Tables.Add(Me.tabledtEmployee)
        Me.tabledtTransportPaymentContainers = New dtTransportPaymentContainersDataTable()
        MyBase.Tables.Add(Me.tabledtTransportPaymentContainers)
        Me.tabledtWarehousePackages = New dtWarehousePackagesDataTable()
        MyBase.Tables.Add(Me.tabledtWarehousePackages)
        Me.tabledtMemoTable = New dtMemoTableDataTable()
        MyBase.Tables.Add(Me.tabledtMemoTable)
        Me.tabledtInvoiceAge = New dtInvoiceAgeDataTable()
        MyBase.Tables.Add(Me.tabledtInvoiceAge)
        Me.tabledtBLCopies = New dtBLCopiesDataTable()
        MyBase.Tables.Add(Me.tabledtBLCopies)
        Me.tabledtSMS = New dtSMSDataTable()
        MyBase.Tables.Add(Me.tabledtSMS)
        Me.tabledtMarketingCampaign = New dtMarketingCampaignDataTable()
        MyBase.Tables.Add(Me.tabledtMarketingCampaign)
        Me.tableDataTable1 = New DataTable1DataTable()
        MyBase.Tables.Add(Me.tableDataTable1)
        Me.tabledtEmailAudit = New dtEmailAuditDataTable()
        MyBase.Tables.Add(Me.tabledtEmailAudit)
        Me.tabledtTransportInsideTrucks1 = New dtTransportInsideTrucks1DataTable()
        MyBase.Tables.Add(Me.tabledtTransportInsideTrucks1)
        Me.tabledtTransportOutsideTrucks1 = New dtTransportOutsideTrucks1DataTable()
        MyBase.Tables.Add(Me.tabledtTransportOutsideTrucks1)
        Me.tabledtContainersReleasedAirport = New dtContainersReleasedAirportDataTable()
        MyBase.Tables.Add(Me.tabledtContainersReleasedAirport)
        Me.tabledtInterchangeSummary = New dtInterchangeSummaryDataTable()
        MyBase.Tables.Add(Me.tabledtInterchangeSummary)
        Me.tabledtInterchangeWaybill = New dtInterchangeWaybillDataTable()
        MyBase.Tables.Add(Me.tabledtInterchangeWaybill)
        Me.tabledtContainersReleasedExWarehousing = New dtContainersReleasedExWarehousingDataTable()
        MyBase.Tables.Add(Me.tabledtContainersReleasedExWarehousing)
        Me.tabledtInvoiceAgeByBL = New dtInvoiceAgeByBLDataTable()
        MyBase.Tables.Add(Me.tabledtInvoiceAgeByBL)
        Me.tabledtProfitAndLossByMonth = New dtProfitAndLossByMonthDataTable()
        MyBase.Tables.Add(Me.tabledtProfitAndLossByMonth)
        Me.tabledtAccountNameCurrency = New dtAccountNameCurrencyDataTable()
        MyBase.Tables.Add(Me.tabledtAccountNameCurrency)
        Me.tabledtCompanyExpenses = New dtCompanyExpensesDataTable()
        MyBase.Tables.Add(Me.tabledtCompanyExpenses)
        Me.tabledtExpensesBreakdown = New dtExpensesBreakdownDataTable()
        MyBase.Tables.Add(Me.tabledtExpensesBreakdown)
        Me.tabledtVendorAge = New dtVendorAgeDataTable()
        MyBase.Tables.Add(Me.tabledtVendorAge)
        Me.tabledtIncomeTax = New dtIncomeTaxDataTable()
        MyBase.Tables.Add(Me.tabledtIncomeTax)
        Me.tabledtInterestPaid = New dtInterestPaidDataTable()
        MyBase.Tables.Add(Me.tabledtInterestPaid)
        Me.tabledtCashFlowReceivables = New dtCashFlowReceivablesDataTable()
        MyBase.Tables.Add(Me.tabledtCashFlowReceivables)
        Me.tabledtCashFlowPayables = New dtCashFlowPayablesDataTable()
        MyBase.Tables.Add(Me.tabledtCashFlowPayables)
        Me.tabledtCashFlowInventory = New dtCashFlowInventoryDataTable()
        MyBase.Tables.Add(Me.tabledtCashFlowInventory)
        Me.tabledtCashFlowNonCash = New dtCashFlowNonCashDataTable()
        MyBase.Tables.Add(Me.tabledtCashFlowNonCash)
        Me.tabledtVendorTurnover = New dtVendorTurnoverDataTable()
        MyBase.Tables.Add(Me.tabledtVendorTurnover)
        Me.tabledtCustomerTurnover = New dtCustomerTurnoverDataTable()
        MyBase.Tables.Add(Me.tabledtCustomerTurnover)
        Me.tabledtYearlyReceivableTurnover = New dtYearlyReceivableTurnoverDataTable()
        MyBase.Tables.Add(Me.tabledtYearlyReceivableTurnover)
        Me.tabledtYearlyTurnover = New dtYearlyTurnoverDataTable()
        MyBase.Tables.Add(Me.tabledtYearlyTurnover)
        Me.tabledtProfitAndLossByMonthAccrual = New dtProfitAndLossByMonthAccrualDataTable()
        MyBase.Tables.Add(Me.tabledtProfitAndLossByMonthAccrual)
        Me.tabledtProfitAndLossByMonthCash = New dtProfitAndLossByMonthCashDataTable()
        MyBase.Tables.Add(Me.tabledtProfitAndLossByMonthCash)
        Me.tabledtProfitAndLossByMonthAccountsAccrual = New dtProfitAndLossByMonthAccountsAccrualDataTable()
        MyBase.Tables.Add(Me.tabledtProfitAndLossByMonthAccountsAccrual)
        Me.tabledtClientIncomeAndExpenses = New dtClientIncomeAndExpensesDataTable()
        MyBase.Tables.Add(Me.tabledtClientIncomeAndExpenses)
        Me.tabledtClientPayments = New dtClientPaymentsDataTable()
        MyBase.Tables.Add(Me.tabledtClientPayments)
        Me.tabledtProfitAndLossByMonthClient = New dtProfitAndLossByMonthClientDataTable()
        MyBase.Tables.Add(Me.tabledtProfitAndLossByMonthClient)
        Me.tabledtDetailedTransactions = New dtDetailedTransactionsDataTable()
        MyBase.Tables.Add(Me.tabledtDetailedTransactions)
        Me.tabledtDetailedTransactionsMonthly = New dtDetailedTransactionsMonthlyDataTable()
        MyBase.Tables.Add(Me.tabledtDetailedTransactionsMonthly)
        Me.tabledtClients1 = New dtClients1DataTable()
        MyBase.Tables.Add(Me.tabledtClients1)
        Me.tableClientBills = New ClientBillsDataTable()
        MyBase.Tables.Add(Me.tableClientBills)
        Me.tableDataTable2 = New DataTable2DataTable()
        MyBase.Tables.Add(Me.tableDataTable2)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtPackageCollection() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtDailyReport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtSubmissionLetter() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtLetterUser() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtWayBill() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtUnstuffingLetter() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtContainerContents() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtReference() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtUndertaking() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtWarehouse() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtWaiver() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtDemurageDays() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtClearPartial() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtPartialContainers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtWaiverShipLine() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtAgentRefunds() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtShippingLineRefunds() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtCompanyAgentDeposits() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtCompanyAgentRefunds() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtCompanyShipLineDeposits() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtCompanyShipLinetRefunds() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtDepositRefundBalance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtDateofIssue() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtCustomerSales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtContainerContents1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtChargesLedger() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtExportDrivers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtVehicleExpenses() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtVehicleProfit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtTransportCustomerProfit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtCustomerExpenses() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtTransportSales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtTotalExports() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtInvoiceTaxes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtDebtors() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtBankAccount() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtCompanyDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtCashAccountBF() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtDates() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtPettyCashVoucher() As Boolean
        Return false
    End Function
    
End Class
