Option Strict Off
Option Explicit On

Partial Public Class dsReports
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabledtPackageCollection = CType(MyBase.Tables("dtPackageCollection"),dtPackageCollectionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPackageCollection) Is Nothing) Then
                Me.tabledtPackageCollection.InitVars
            End If
        End If
        Me.tabledtDailyReport = CType(MyBase.Tables("dtDailyReport"),dtDailyReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDailyReport) Is Nothing) Then
                Me.tabledtDailyReport.InitVars
            End If
        End If
        Me.tabledtSubmissionLetter = CType(MyBase.Tables("dtSubmissionLetter"),dtSubmissionLetterDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSubmissionLetter) Is Nothing) Then
                Me.tabledtSubmissionLetter.InitVars
            End If
        End If
        Me.tabledtLetterUser = CType(MyBase.Tables("dtLetterUser"),dtLetterUserDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtLetterUser) Is Nothing) Then
                Me.tabledtLetterUser.InitVars
            End If
        End If
        Me.tabledtWayBill = CType(MyBase.Tables("dtWayBill"),dtWayBillDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtWayBill) Is Nothing) Then
                Me.tabledtWayBill.InitVars
            End If
        End If
        Me.tabledtUnstuffingLetter = CType(MyBase.Tables("dtUnstuffingLetter"),dtUnstuffingLetterDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtUnstuffingLetter) Is Nothing) Then
                Me.tabledtUnstuffingLetter.InitVars
            End If
        End If
        Me.tabledtContainerContents = CType(MyBase.Tables("dtContainerContents"),dtContainerContentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtContainerContents) Is Nothing) Then
                Me.tabledtContainerContents.InitVars
            End If
        End If
        Me.tabledtReference = CType(MyBase.Tables("dtReference"),dtReferenceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtReference) Is Nothing) Then
                Me.tabledtReference.InitVars
            End If
        End If
        Me.tabledtUndertaking = CType(MyBase.Tables("dtUndertaking"),dtUndertakingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtUndertaking) Is Nothing) Then
                Me.tabledtUndertaking.InitVars
            End If
        End If
        Me.tabledtWarehouse = CType(MyBase.Tables("dtWarehouse"),dtWarehouseDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtWarehouse) Is Nothing) Then
                Me.tabledtWarehouse.InitVars
            End If
        End If
        Me.tabledtWaiver = CType(MyBase.Tables("dtWaiver"),dtWaiverDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtWaiver) Is Nothing) Then
                Me.tabledtWaiver.InitVars
            End If
        End If
        Me.tabledtDemurageDays = CType(MyBase.Tables("dtDemurageDays"),dtDemurageDaysDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDemurageDays) Is Nothing) Then
                Me.tabledtDemurageDays.InitVars
            End If
        End If
        Me.tabledtClearPartial = CType(MyBase.Tables("dtClearPartial"),dtClearPartialDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtClearPartial) Is Nothing) Then
                Me.tabledtClearPartial.InitVars
            End If
        End If
        Me.tabledtPartialContainers = CType(MyBase.Tables("dtPartialContainers"),dtPartialContainersDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPartialContainers) Is Nothing) Then
                Me.tabledtPartialContainers.InitVars
            End If
        End If
        Me.tabledtWaiverShipLine = CType(MyBase.Tables("dtWaiverShipLine"),dtWaiverShipLineDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtWaiverShipLine) Is Nothing) Then
                Me.tabledtWaiverShipLine.InitVars
            End If
        End If
        Me.tabledtAgentRefunds = CType(MyBase.Tables("dtAgentRefunds"),dtAgentRefundsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtAgentRefunds) Is Nothing) Then
                Me.tabledtAgentRefunds.InitVars
            End If
        End If
        Me.tabledtShippingLineRefunds = CType(MyBase.Tables("dtShippingLineRefunds"),dtShippingLineRefundsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtShippingLineRefunds) Is Nothing) Then
                Me.tabledtShippingLineRefunds.InitVars
            End If
        End If
        Me.tabledtCompanyAgentDeposits = CType(MyBase.Tables("dtCompanyAgentDeposits"),dtCompanyAgentDepositsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCompanyAgentDeposits) Is Nothing) Then
                Me.tabledtCompanyAgentDeposits.InitVars
            End If
        End If
        Me.tabledtCompanyAgentRefunds = CType(MyBase.Tables("dtCompanyAgentRefunds"),dtCompanyAgentRefundsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCompanyAgentRefunds) Is Nothing) Then
                Me.tabledtCompanyAgentRefunds.InitVars
            End If
        End If
        Me.tabledtCompanyShipLineDeposits = CType(MyBase.Tables("dtCompanyShipLineDeposits"),dtCompanyShipLineDepositsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCompanyShipLineDeposits) Is Nothing) Then
                Me.tabledtCompanyShipLineDeposits.InitVars
            End If
        End If
        Me.tabledtCompanyShipLinetRefunds = CType(MyBase.Tables("dtCompanyShipLinetRefunds"),dtCompanyShipLinetRefundsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCompanyShipLinetRefunds) Is Nothing) Then
                Me.tabledtCompanyShipLinetRefunds.InitVars
            End If
        End If
        Me.tabledtDepositRefundBalance = CType(MyBase.Tables("dtDepositRefundBalance"),dtDepositRefundBalanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDepositRefundBalance) Is Nothing) Then
                Me.tabledtDepositRefundBalance.InitVars
            End If
        End If
        Me.tabledtDateofIssue = CType(MyBase.Tables("dtDateofIssue"),dtDateofIssueDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDateofIssue) Is Nothing) Then
                Me.tabledtDateofIssue.InitVars
            End If
        End If
        Me.tabledtCustomerSales = CType(MyBase.Tables("dtCustomerSales"),dtCustomerSalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCustomerSales) Is Nothing) Then
                Me.tabledtCustomerSales.InitVars
            End If
        End If
        Me.tabledtContainerContents1 = CType(MyBase.Tables("dtContainerContents1"),dtContainerContents1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtContainerContents1) Is Nothing) Then
                Me.tabledtContainerContents1.InitVars
            End If
        End If
        Me.tabledtChargesLedger = CType(MyBase.Tables("dtChargesLedger"),dtChargesLedgerDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtChargesLedger) Is Nothing) Then
                Me.tabledtChargesLedger.InitVars
            End If
        End If
        Me.tabledtExportDrivers = CType(MyBase.Tables("dtExportDrivers"),dtExportDriversDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtExportDrivers) Is Nothing) Then
                Me.tabledtExportDrivers.InitVars
            End If
        End If
        Me.tabledtVehicleExpenses = CType(MyBase.Tables("dtVehicleExpenses"),dtVehicleExpensesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtVehicleExpenses) Is Nothing) Then
                Me.tabledtVehicleExpenses.InitVars
            End If
        End If
        Me.tabledtVehicleProfit = CType(MyBase.Tables("dtVehicleProfit"),dtVehicleProfitDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtVehicleProfit) Is Nothing) Then
                Me.tabledtVehicleProfit.InitVars
            End If
        End If
        Me.tabledtTransportCustomerProfit = CType(MyBase.Tables("dtTransportCustomerProfit"),dtTransportCustomerProfitDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTransportCustomerProfit) Is Nothing) Then
                Me.tabledtTransportCustomerProfit.InitVars
            End If
        End If
        Me.tabledtCustomerExpenses = CType(MyBase.Tables("dtCustomerExpenses"),dtCustomerExpensesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCustomerExpenses) Is Nothing) Then
                Me.tabledtCustomerExpenses.InitVars
            End If
        End If
        Me.tabledtTransportSales = CType(MyBase.Tables("dtTransportSales"),dtTransportSalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTransportSales) Is Nothing) Then
                Me.tabledtTransportSales.InitVars
            End If
        End If
        Me.tabledtTotalExports = CType(MyBase.Tables("dtTotalExports"),dtTotalExportsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTotalExports) Is Nothing) Then
                Me.tabledtTotalExports.InitVars
            End If
        End If
        Me.tabledtInvoiceTaxes = CType(MyBase.Tables("dtInvoiceTaxes"),dtInvoiceTaxesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtInvoiceTaxes) Is Nothing) Then
                Me.tabledtInvoiceTaxes.InitVars
            End If
        End If
        Me.tabledtDebtors = CType(MyBase.Tables("dtDebtors"),dtDebtorsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDebtors) Is Nothing) Then
                Me.tabledtDebtors.InitVars
            End If
        End If
        Me.tabledtBankAccount = CType(MyBase.Tables("dtBankAccount"),dtBankAccountDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBankAccount) Is Nothing) Then
                Me.tabledtBankAccount.InitVars
            End If
        End If
        Me.tabledtCompanyDetails = CType(MyBase.Tables("dtCompanyDetails"),dtCompanyDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCompanyDetails) Is Nothing) Then
                Me.tabledtCompanyDetails.InitVars
            End If
        End If
        Me.tabledtCashAccountBF = CType(MyBase.Tables("dtCashAccountBF"),dtCashAccountBFDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCashAccountBF) Is Nothing) Then
                Me.tabledtCashAccountBF.InitVars
            End If
        End If
        Me.tabledtDates = CType(MyBase.Tables("dtDates"),dtDatesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDates) Is Nothing) Then
                Me.tabledtDates.InitVars
            End If
        End If
        Me.tabledtPettyCashVoucher = CType(MyBase.Tables("dtPettyCashVoucher"),dtPettyCashVoucherDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPettyCashVoucher) Is Nothing) Then
                Me.tabledtPettyCashVoucher.InitVars
            End If
        End If
        Me.tabledtCompanyDetails1 = CType(MyBase.Tables("dtCompanyDetails1"),dtCompanyDetails1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCompanyDetails1) Is Nothing) Then
                Me.tabledtCompanyDetails1.InitVars
            End If
        End If
        Me.tabledtBankName = CType(MyBase.Tables("dtBankName"),dtBankNameDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBankName) Is Nothing) Then
                Me.tabledtBankName.InitVars
            End If
        End If
        Me.tabledtBankTransactions1 = CType(MyBase.Tables("dtBankTransactions1"),dtBankTransactions1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBankTransactions1) Is Nothing) Then
                Me.tabledtBankTransactions1.InitVars
            End If
        End If
        Me.tabledtBankTransactions = CType(MyBase.Tables("dtBankTransactions"),dtBankTransactionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBankTransactions) Is Nothing) Then
                Me.tabledtBankTransactions.InitVars
            End If
        End If
        Me.tabledtCurrency2 = CType(MyBase.Tables("dtCurrency2"),dtCurrency2DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCurrency2) Is Nothing) Then
                Me.tabledtCurrency2.InitVars
            End If
        End If
        Me.tabledtCurrency = CType(MyBase.Tables("dtCurrency"),dtCurrencyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCurrency) Is Nothing) Then
                Me.tabledtCurrency.InitVars
            End If
        End If
        Me.tabledtTrialBalance = CType(MyBase.Tables("dtTrialBalance"),dtTrialBalanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTrialBalance) Is Nothing) Then
                Me.tabledtTrialBalance.InitVars
            End If
        End If
        Me.tabledtAccountingPeriod = CType(MyBase.Tables("dtAccountingPeriod"),dtAccountingPeriodDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtAccountingPeriod) Is Nothing) Then
                Me.tabledtAccountingPeriod.InitVars
            End If
        End If
        Me.tabledtBalanceSheet = CType(MyBase.Tables("dtBalanceSheet"),dtBalanceSheetDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBalanceSheet) Is Nothing) Then
                Me.tabledtBalanceSheet.InitVars
            End If
        End If
        Me.tabledtDebtors1 = CType(MyBase.Tables("dtDebtors1"),dtDebtors1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDebtors1) Is Nothing) Then
                Me.tabledtDebtors1.InitVars
            End If
        End If
        Me.tabledtBankAccount1 = CType(MyBase.Tables("dtBankAccount1"),dtBankAccount1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBankAccount1) Is Nothing) Then
                Me.tabledtBankAccount1.InitVars
            End If
        End If
        Me.tabledtBankName1 = CType(MyBase.Tables("dtBankName1"),dtBankName1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBankName1) Is Nothing) Then
                Me.tabledtBankName1.InitVars
            End If
        End If
        Me.tabledtBalanceSheetAssets = CType(MyBase.Tables("dtBalanceSheetAssets"),dtBalanceSheetAssetsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBalanceSheetAssets) Is Nothing) Then
                Me.tabledtBalanceSheetAssets.InitVars
            End If
        End If
        Me.tabledtBalanceSheetProfit = CType(MyBase.Tables("dtBalanceSheetProfit"),dtBalanceSheetProfitDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBalanceSheetProfit) Is Nothing) Then
                Me.tabledtBalanceSheetProfit.InitVars
            End If
        End If
        Me.tabledtBalanceSheetEquity = CType(MyBase.Tables("dtBalanceSheetEquity"),dtBalanceSheetEquityDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBalanceSheetEquity) Is Nothing) Then
                Me.tabledtBalanceSheetEquity.InitVars
            End If
        End If
        Me.tabledtBalanceSheetLiability = CType(MyBase.Tables("dtBalanceSheetLiability"),dtBalanceSheetLiabilityDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBalanceSheetLiability) Is Nothing) Then
                Me.tabledtBalanceSheetLiability.InitVars
            End If
        End If
        Me.tabledtBillOfLading = CType(MyBase.Tables("dtBillOfLading"),dtBillOfLadingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBillOfLading) Is Nothing) Then
                Me.tabledtBillOfLading.InitVars
            End If
        End If
        Me.tabledtContainers = CType(MyBase.Tables("dtContainers"),dtContainersDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtContainers) Is Nothing) Then
                Me.tabledtContainers.InitVars
            End If
        End If
        Me.tabledtTitle = CType(MyBase.Tables("dtTitle"),dtTitleDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTitle) Is Nothing) Then
                Me.tabledtTitle.InitVars
            End If
        End If
        Me.tabledtTrackingEvents = CType(MyBase.Tables("dtTrackingEvents"),dtTrackingEventsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTrackingEvents) Is Nothing) Then
                Me.tabledtTrackingEvents.InitVars
            End If
        End If
        Me.tabledtFumigation = CType(MyBase.Tables("dtFumigation"),dtFumigationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtFumigation) Is Nothing) Then
                Me.tabledtFumigation.InitVars
            End If
        End If
        Me.tabledtInvoiceCurrency = CType(MyBase.Tables("dtInvoiceCurrency"),dtInvoiceCurrencyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtInvoiceCurrency) Is Nothing) Then
                Me.tabledtInvoiceCurrency.InitVars
            End If
        End If
        Me.tabledtInvoiceDetailsCurrency = CType(MyBase.Tables("dtInvoiceDetailsCurrency"),dtInvoiceDetailsCurrencyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtInvoiceDetailsCurrency) Is Nothing) Then
                Me.tabledtInvoiceDetailsCurrency.InitVars
            End If
        End If
        Me.tabledtCurrency1 = CType(MyBase.Tables("dtCurrency1"),dtCurrency1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCurrency1) Is Nothing) Then
                Me.tabledtCurrency1.InitVars
            End If
        End If
        Me.tabledtDiscount = CType(MyBase.Tables("dtDiscount"),dtDiscountDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDiscount) Is Nothing) Then
                Me.tabledtDiscount.InitVars
            End If
        End If
        Me.tabledtCurRate = CType(MyBase.Tables("dtCurRate"),dtCurRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCurRate) Is Nothing) Then
                Me.tabledtCurRate.InitVars
            End If
        End If
        Me.tabledtInvoiceTerms = CType(MyBase.Tables("dtInvoiceTerms"),dtInvoiceTermsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtInvoiceTerms) Is Nothing) Then
                Me.tabledtInvoiceTerms.InitVars
            End If
        End If
        Me.tabledtAccountBF = CType(MyBase.Tables("dtAccountBF"),dtAccountBFDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtAccountBF) Is Nothing) Then
                Me.tabledtAccountBF.InitVars
            End If
        End If
        Me.tabledtYardContainer = CType(MyBase.Tables("dtYardContainer"),dtYardContainerDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtYardContainer) Is Nothing) Then
                Me.tabledtYardContainer.InitVars
            End If
        End If
        Me.tabledtClients = CType(MyBase.Tables("dtClients"),dtClientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtClients) Is Nothing) Then
                Me.tabledtClients.InitVars
            End If
        End If
        Me.tabledtBankCurrency = CType(MyBase.Tables("dtBankCurrency"),dtBankCurrencyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBankCurrency) Is Nothing) Then
                Me.tabledtBankCurrency.InitVars
            End If
        End If
        Me._tabledtCompanydetails = CType(MyBase.Tables("dtCompanydetails"),_dtCompanydetailsDataTable)
        If (initTable = true) Then
            If (Not (Me._tabledtCompanydetails) Is Nothing) Then
                Me._tabledtCompanydetails.InitVars
            End If
        End If
        Me.tabledtPackageItems = CType(MyBase.Tables("dtPackageItems"),dtPackageItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPackageItems) Is Nothing) Then
                Me.tabledtPackageItems.InitVars
            End If
        End If
        Me.tabledtFixedAssets = CType(MyBase.Tables("dtFixedAssets"),dtFixedAssetsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtFixedAssets) Is Nothing) Then
                Me.tabledtFixedAssets.InitVars
            End If
        End If
        Me.tabledtProjectTasks = CType(MyBase.Tables("dtProjectTasks"),dtProjectTasksDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtProjectTasks) Is Nothing) Then
                Me.tabledtProjectTasks.InitVars
            End If
        End If
        Me.tabledtIssues = CType(MyBase.Tables("dtIssues"),dtIssuesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtIssues) Is Nothing) Then
                Me.tabledtIssues.InitVars
            End If
        End If
        Me.tabledtVehicleExpenseSummary = CType(MyBase.Tables("dtVehicleExpenseSummary"),dtVehicleExpenseSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtVehicleExpenseSummary) Is Nothing) Then
                Me.tabledtVehicleExpenseSummary.InitVars
            End If
        End If
        Me.tabledtTotalContainers = CType(MyBase.Tables("dtTotalContainers"),dtTotalContainersDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTotalContainers) Is Nothing) Then
                Me.tabledtTotalContainers.InitVars
            End If
        End If
        Me.tabledtContainersReleased = CType(MyBase.Tables("dtContainersReleased"),dtContainersReleasedDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtContainersReleased) Is Nothing) Then
                Me.tabledtContainersReleased.InitVars
            End If
        End If
        Me.tabledtTransportPaymentRequest = CType(MyBase.Tables("dtTransportPaymentRequest"),dtTransportPaymentRequestDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTransportPaymentRequest) Is Nothing) Then
                Me.tabledtTransportPaymentRequest.InitVars
            End If
        End If
        Me.tabledtTransportInsideTrucks = CType(MyBase.Tables("dtTransportInsideTrucks"),dtTransportInsideTrucksDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTransportInsideTrucks) Is Nothing) Then
                Me.tabledtTransportInsideTrucks.InitVars
            End If
        End If
        Me.tabledtTransportOutsideTrucks = CType(MyBase.Tables("dtTransportOutsideTrucks"),dtTransportOutsideTrucksDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTransportOutsideTrucks) Is Nothing) Then
                Me.tabledtTransportOutsideTrucks.InitVars
            End If
        End If
        Me.tabledtEmployee = CType(MyBase.Tables("dtEmployee"),dtEmployeeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtEmployee) Is Nothing) Then
                Me.tabledtEmployee.InitVars
            End If
        End If
        Me.tabledtTransportPaymentContainers = CType(MyBase.Tables("dtTransportPaymentContainers"),dtTransportPaymentContainersDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTransportPaymentContainers) Is Nothing) Then
                Me.tabledtTransportPaymentContainers.InitVars
            End If
        End If
        Me.tabledtWarehousePackages = CType(MyBase.Tables("dtWarehousePackages"),dtWarehousePackagesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtWarehousePackages) Is Nothing) Then
                Me.tabledtWarehousePackages.InitVars
            End If
        End If
        Me.tabledtMemoTable = CType(MyBase.Tables("dtMemoTable"),dtMemoTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtMemoTable) Is Nothing) Then
                Me.tabledtMemoTable.InitVars
            End If
        End If
        Me.tabledtInvoiceAge = CType(MyBase.Tables("dtInvoiceAge"),dtInvoiceAgeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtInvoiceAge) Is Nothing) Then
                Me.tabledtInvoiceAge.InitVars
            End If
        End If
        Me.tabledtBLCopies = CType(MyBase.Tables("dtBLCopies"),dtBLCopiesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBLCopies) Is Nothing) Then
                Me.tabledtBLCopies.InitVars
            End If
        End If
        Me.tabledtSMS = CType(MyBase.Tables("dtSMS"),dtSMSDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSMS) Is Nothing) Then
                Me.tabledtSMS.InitVars
            End If
        End If
        Me.tabledtMarketingCampaign = CType(MyBase.Tables("dtMarketingCampaign"),dtMarketingCampaignDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtMarketingCampaign) Is Nothing) Then
                Me.tabledtMarketingCampaign.InitVars
            End If
        End If
        Me.tableDataTable1 = CType(MyBase.Tables("DataTable1"),DataTable1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTable1) Is Nothing) Then
                Me.tableDataTable1.InitVars
            End If
        End If
        Me.tabledtEmailAudit = CType(MyBase.Tables("dtEmailAudit"),dtEmailAuditDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtEmailAudit) Is Nothing) Then
                Me.tabledtEmailAudit.InitVars
            End If
        End If
        Me.tabledtTransportInsideTrucks1 = CType(MyBase.Tables("dtTransportInsideTrucks1"),dtTransportInsideTrucks1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTransportInsideTrucks1) Is Nothing) Then
                Me.tabledtTransportInsideTrucks1.InitVars
            End If
        End If
        Me.tabledtTransportOutsideTrucks1 = CType(MyBase.Tables("dtTransportOutsideTrucks1"),dtTransportOutsideTrucks1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTransportOutsideTrucks1) Is Nothing) Then
                Me.tabledtTransportOutsideTrucks1.InitVars
            End If
        End If
        Me.tabledtContainersReleasedAirport = CType(MyBase.Tables("dtContainersReleasedAirport"),dtContainersReleasedAirportDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtContainersReleasedAirport) Is Nothing) Then
                Me.tabledtContainersReleasedAirport.InitVars
            End If
        End If
        Me.tabledtInterchangeSummary = CType(MyBase.Tables("dtInterchangeSummary"),dtInterchangeSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtInterchangeSummary) Is Nothing) Then
                Me.tabledtInterchangeSummary.InitVars
            End If
        End If
        Me.tabledtInterchangeWaybill = CType(MyBase.Tables("dtInterchangeWaybill"),dtInterchangeWaybillDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtInterchangeWaybill) Is Nothing) Then
                Me.tabledtInterchangeWaybill.InitVars
            End If
        End If
        Me.tabledtContainersReleasedExWarehousing = CType(MyBase.Tables("dtContainersReleasedExWarehousing"),dtContainersReleasedExWarehousingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtContainersReleasedExWarehousing) Is Nothing) Then
                Me.tabledtContainersReleasedExWarehousing.InitVars
            End If
        End If
        Me.tabledtInvoiceAgeByBL = CType(MyBase.Tables("dtInvoiceAgeByBL"),dtInvoiceAgeByBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtInvoiceAgeByBL) Is Nothing) Then
                Me.tabledtInvoiceAgeByBL.InitVars
            End If
        End If
        Me.tabledtProfitAndLossByMonth = CType(MyBase.Tables("dtProfitAndLossByMonth"),dtProfitAndLossByMonthDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtProfitAndLossByMonth) Is Nothing) Then
                Me.tabledtProfitAndLossByMonth.InitVars
            End If
        End If
        Me.tabledtAccountNameCurrency = CType(MyBase.Tables("dtAccountNameCurrency"),dtAccountNameCurrencyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtAccountNameCurrency) Is Nothing) Then
                Me.tabledtAccountNameCurrency.InitVars
            End If
        End If
        Me.tabledtCompanyExpenses = CType(MyBase.Tables("dtCompanyExpenses"),dtCompanyExpensesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCompanyExpenses) Is Nothing) Then
                Me.tabledtCompanyExpenses.InitVars
            End If
        End If
        Me.tabledtExpensesBreakdown = CType(MyBase.Tables("dtExpensesBreakdown"),dtExpensesBreakdownDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtExpensesBreakdown) Is Nothing) Then
                Me.tabledtExpensesBreakdown.InitVars
            End If
        End If
        Me.tabledtVendorAge = CType(MyBase.Tables("dtVendorAge"),dtVendorAgeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtVendorAge) Is Nothing) Then
                Me.tabledtVendorAge.InitVars
            End If
        End If
        Me.tabledtIncomeTax = CType(MyBase.Tables("dtIncomeTax"),dtIncomeTaxDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtIncomeTax) Is Nothing) Then
                Me.tabledtIncomeTax.InitVars
            End If
        End If
        Me.tabledtInterestPaid = CType(MyBase.Tables("dtInterestPaid"),dtInterestPaidDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtInterestPaid) Is Nothing) Then
                Me.tabledtInterestPaid.InitVars
            End If
        End If
        Me.tabledtCashFlowReceivables = CType(MyBase.Tables("dtCashFlowReceivables"),dtCashFlowReceivablesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCashFlowReceivables) Is Nothing) Then
                Me.tabledtCashFlowReceivables.InitVars
            End If
        End If
        Me.tabledtCashFlowPayables = CType(MyBase.Tables("dtCashFlowPayables"),dtCashFlowPayablesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCashFlowPayables) Is Nothing) Then
                Me.tabledtCashFlowPayables.InitVars
            End If
        End If
        Me.tabledtCashFlowInventory = CType(MyBase.Tables("dtCashFlowInventory"),dtCashFlowInventoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCashFlowInventory) Is Nothing) Then
                Me.tabledtCashFlowInventory.InitVars
            End If
        End If
        Me.tabledtCashFlowNonCash = CType(MyBase.Tables("dtCashFlowNonCash"),dtCashFlowNonCashDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCashFlowNonCash) Is Nothing) Then
                Me.tabledtCashFlowNonCash.InitVars
            End If
        End If
        Me.tabledtVendorTurnover = CType(MyBase.Tables("dtVendorTurnover"),dtVendorTurnoverDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtVendorTurnover) Is Nothing) Then
                Me.tabledtVendorTurnover.InitVars
            End If
        End If
        Me.tabledtCustomerTurnover = CType(MyBase.Tables("dtCustomerTurnover"),dtCustomerTurnoverDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCustomerTurnover) Is Nothing) Then
                Me.tabledtCustomerTurnover.InitVars
            End If
        End If
        Me.tabledtYearlyReceivableTurnover = CType(MyBase.Tables("dtYearlyReceivableTurnover"),dtYearlyReceivableTurnoverDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtYearlyReceivableTurnover) Is Nothing) Then
                Me.tabledtYearlyReceivableTurnover.InitVars
            End If
        End If
        Me.tabledtYearlyTurnover = CType(MyBase.Tables("dtYearlyTurnover"),dtYearlyTurnoverDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtYearlyTurnover) Is Nothing) Then
                Me.tabledtYearlyTurnover.InitVars
            End If
        End If
        Me.tabledtProfitAndLossByMonthAccrual = CType(MyBase.Tables("dtProfitAndLossByMonthAccrual"),dtProfitAndLossByMonthAccrualDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtProfitAndLossByMonthAccrual) Is Nothing) Then
                Me.tabledtProfitAndLossByMonthAccrual.InitVars
            End If
        End If
        Me.tabledtProfitAndLossByMonthCash = CType(MyBase.Tables("dtProfitAndLossByMonthCash"),dtProfitAndLossByMonthCashDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtProfitAndLossByMonthCash) Is Nothing) Then
                Me.tabledtProfitAndLossByMonthCash.InitVars
            End If
        End If
        Me.tabledtProfitAndLossByMonthAccountsAccrual = CType(MyBase.Tables("dtProfitAndLossByMonthAccountsAccrual"),dtProfitAndLossByMonthAccountsAccrualDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtProfitAndLossByMonthAccountsAccrual) Is Nothing) Then
                Me.tabledtProfitAndLossByMonthAccountsAccrual.InitVars
            End If
        End If
        Me.tabledtClientIncomeAndExpenses = CType(MyBase.Tables("dtClientIncomeAndExpenses"),dtClientIncomeAndExpensesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtClientIncomeAndExpenses) Is Nothing) Then
                Me.tabledtClientIncomeAndExpenses.InitVars
            End If
        End If
        Me.tabledtClientPayments = CType(MyBase.Tables("dtClientPayments"),dtClientPaymentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtClientPayments) Is Nothing) Then
                Me.tabledtClientPayments.InitVars
            End If
        End If
        Me.tabledtProfitAndLossByMonthClient = CType(MyBase.Tables("dtProfitAndLossByMonthClient"),dtProfitAndLossByMonthClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtProfitAndLossByMonthClient) Is Nothing) Then
                Me.tabledtProfitAndLossByMonthClient.InitVars
            End If
        End If
        Me.tabledtDetailedTransactions = CType(MyBase.Tables("dtDetailedTransactions"),dtDetailedTransactionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDetailedTransactions) Is Nothing) Then
                Me.tabledtDetailedTransactions.InitVars
            End If
        End If
        Me.tabledtDetailedTransactionsMonthly = CType(MyBase.Tables("dtDetailedTransactionsMonthly"),dtDetailedTransactionsMonthlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDetailedTransactionsMonthly) Is Nothing) Then
                Me.tabledtDetailedTransactionsMonthly.InitVars
            End If
        End If
        Me.tabledtClients1 = CType(MyBase.Tables("dtClients1"),dtClients1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtClients1) Is Nothing) Then
                Me.tabledtClients1.InitVars
            End If
        End If
        Me.tableClientBills = CType(MyBase.Tables("ClientBills"),ClientBillsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClientBills) Is Nothing) Then
                Me.tableClientBills.InitVars
            End If
        End If
        Me.tableDataTable2 = CType(MyBase.Tables("DataTable2"),DataTable2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTable2) Is Nothing) Then
                Me.tableDataTable2.InitVars
            End If
        End If
    End Sub
    
End Class
