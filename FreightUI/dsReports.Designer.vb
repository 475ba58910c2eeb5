Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsReports"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsReports
    Inherits Global.System.Data.DataSet
    
    Private tabledtPackageCollection As dtPackageCollectionDataTable
    
    Private tabledtDailyReport As dtDailyReportDataTable
    
    Private tabledtSubmissionLetter As dtSubmissionLetterDataTable
    
    Private tabledtLetterUser As dtLetterUserDataTable
    
    Private tabledtWayBill As dtWayBillDataTable
    
    Private tabledtUnstuffingLetter As dtUnstuffingLetterDataTable
    
    Private tabledtContainerContents As dtContainerContentsDataTable
    
    Private tabledtReference As dtReferenceDataTable
    
    Private tabledtUndertaking As dtUndertakingDataTable
    
    Private tabledtWarehouse As dtWarehouseDataTable
    
    Private tabledtWaiver As dtWaiverDataTable
    
    Private tabledtDemurageDays As dtDemurageDaysDataTable
    
    Private tabledtClearPartial As dtClearPartialDataTable
    
    Private tabledtPartialContainers As dtPartialContainersDataTable
    
    Private tabledtWaiverShipLine As dtWaiverShipLineDataTable
    
    Private tabledtAgentRefunds As dtAgentRefundsDataTable
    
    Private tabledtShippingLineRefunds As dtShippingLineRefundsDataTable
    
    Private tabledtCompanyAgentDeposits As dtCompanyAgentDepositsDataTable
    
    Private tabledtCompanyAgentRefunds As dtCompanyAgentRefundsDataTable
    
    Private tabledtCompanyShipLineDeposits As dtCompanyShipLineDepositsDataTable
    
    Private tabledtCompanyShipLinetRefunds As dtCompanyShipLinetRefundsDataTable
    
    Private tabledtDepositRefundBalance As dtDepositRefundBalanceDataTable
    
    Private tabledtDateofIssue As dtDateofIssueDataTable
    
    Private tabledtCustomerSales As dtCustomerSalesDataTable
    
    Private tabledtContainerContents1 As dtContainerContents1DataTable
    
    Private tabledtChargesLedger As dtChargesLedgerDataTable
    
    Private tabledtExportDrivers As dtExportDriversDataTable
    
    Private tabledtVehicleExpenses As dtVehicleExpensesDataTable
    
    Private tabledtVehicleProfit As dtVehicleProfitDataTable
    
    Private tabledtTransportCustomerProfit As dtTransportCustomerProfitDataTable
    
    Private tabledtCustomerExpenses As dtCustomerExpensesDataTable
    
    Private tabledtTransportSales As dtTransportSalesDataTable
    
    Private tabledtTotalExports As dtTotalExportsDataTable
    
    Private tabledtInvoiceTaxes As dtInvoiceTaxesDataTable
    
    Private tabledtDebtors As dtDebtorsDataTable
    
    Private tabledtBankAccount As dtBankAccountDataTable
    
    Private tabledtCompanyDetails As dtCompanyDetailsDataTable
    
    Private tabledtCashAccountBF As dtCashAccountBFDataTable
    
    Private tabledtDates As dtDatesDataTable
    
    Private tabledtPettyCashVoucher As dtPettyCashVoucherDataTable
    
    Private tabledtCompanyDetails1 As dtCompanyDetails1DataTable
    
    Private tabledtBankName As dtBankNameDataTable
    
    Private tabledtBankTransactions1 As dtBankTransactions1DataTable
    
    Private tabledtBankTransactions As dtBankTransactionsDataTable
    
    Private tabledtCurrency2 As dtCurrency2DataTable
    
    Private tabledtCurrency As dtCurrencyDataTable
    
    Private tabledtTrialBalance As dtTrialBalanceDataTable
    
    Private tabledtAccountingPeriod As dtAccountingPeriodDataTable
    
    Private tabledtBalanceSheet As dtBalanceSheetDataTable
    
    Private tabledtDebtors1 As dtDebtors1DataTable
    
    Private tabledtBankAccount1 As dtBankAccount1DataTable
    
    Private tabledtBankName1 As dtBankName1DataTable
    
    Private tabledtBalanceSheetAssets As dtBalanceSheetAssetsDataTable
    
    Private tabledtBalanceSheetProfit As dtBalanceSheetProfitDataTable
    
    Private tabledtBalanceSheetEquity As dtBalanceSheetEquityDataTable
    
    Private tabledtBalanceSheetLiability As dtBalanceSheetLiabilityDataTable
    
    Private tabledtBillOfLading As dtBillOfLadingDataTable
    
    Private tabledtContainers As dtContainersDataTable
    
    Private tabledtTitle As dtTitleDataTable
    
    Private tabledtTrackingEvents As dtTrackingEventsDataTable
    
    Private tabledtFumigation As dtFumigationDataTable
    
    Private tabledtInvoiceCurrency As dtInvoiceCurrencyDataTable
    
    Private tabledtInvoiceDetailsCurrency As dtInvoiceDetailsCurrencyDataTable
    
    Private tabledtCurrency1 As dtCurrency1DataTable
    
    Private tabledtDiscount As dtDiscountDataTable
    
    Private tabledtCurRate As dtCurRateDataTable
    
    Private tabledtInvoiceTerms As dtInvoiceTermsDataTable
    
    Private tabledtAccountBF As dtAccountBFDataTable
    
    Private tabledtYardContainer As dtYardContainerDataTable
    
    Private tabledtClients As dtClientsDataTable
    
    Private tabledtBankCurrency As dtBankCurrencyDataTable
    
    Private _tabledtCompanydetails As _dtCompanydetailsDataTable
    
    Private tabledtPackageItems As dtPackageItemsDataTable
    
    Private tabledtFixedAssets As dtFixedAssetsDataTable
    
    Private tabledtProjectTasks As dtProjectTasksDataTable
    
    Private tabledtIssues As dtIssuesDataTable
    
    Private tabledtVehicleExpenseSummary As dtVehicleExpenseSummaryDataTable
    
    Private tabledtTotalContainers As dtTotalContainersDataTable
    
    Private tabledtContainersReleased As dtContainersReleasedDataTable
    
    Private tabledtTransportPaymentRequest As dtTransportPaymentRequestDataTable
    
    Private tabledtTransportInsideTrucks As dtTransportInsideTrucksDataTable
    
    Private tabledtTransportOutsideTrucks As dtTransportOutsideTrucksDataTable
    
    Private tabledtEmployee As dtEmployeeDataTable
    
    Private tabledtTransportPaymentContainers As dtTransportPaymentContainersDataTable
    
    Private tabledtWarehousePackages As dtWarehousePackagesDataTable
    
    Private tabledtMemoTable As dtMemoTableDataTable
    
    Private tabledtInvoiceAge As dtInvoiceAgeDataTable
    
    Private tabledtBLCopies As dtBLCopiesDataTable
    
    Private tabledtSMS As dtSMSDataTable
    
    Private tabledtMarketingCampaign As dtMarketingCampaignDataTable
    
    Private tableDataTable1 As DataTable1DataTable
    
    Private tabledtEmailAudit As dtEmailAuditDataTable
    
    Private tabledtTransportInsideTrucks1 As dtTransportInsideTrucks1DataTable
    
    Private tabledtTransportOutsideTrucks1 As dtTransportOutsideTrucks1DataTable
    
    Private tabledtContainersReleasedAirport As dtContainersReleasedAirportDataTable
    
    Private tabledtInterchangeSummary As dtInterchangeSummaryDataTable
    
    Private tabledtInterchangeWaybill As dtInterchangeWaybillDataTable
    
    Private tabledtContainersReleasedExWarehousing As dtContainersReleasedExWarehousingDataTable
    
    Private tabledtInvoiceAgeByBL As dtInvoiceAgeByBLDataTable
    
    Private tabledtProfitAndLossByMonth As dtProfitAndLossByMonthDataTable
    
    Private tabledtAccountNameCurrency As dtAccountNameCurrencyDataTable
    
    Private tabledtCompanyExpenses As dtCompanyExpensesDataTable
    
    Private tabledtExpensesBreakdown As dtExpensesBreakdownDataTable
    
    Private tabledtVendorAge As dtVendorAgeDataTable
    
    Private tabledtIncomeTax As dtIncomeTaxDataTable
    
    Private tabledtInterestPaid As dtInterestPaidDataTable
    
    Private tabledtCashFlowReceivables As dtCashFlowReceivablesDataTable
    
    Private tabledtCashFlowPayables As dtCashFlowPayablesDataTable
    
    Private tabledtCashFlowInventory As dtCashFlowInventoryDataTable
    
    Private tabledtCashFlowNonCash As dtCashFlowNonCashDataTable
    
    Private tabledtVendorTurnover As dtVendorTurnoverDataTable
    
    Private tabledtCustomerTurnover As dtCustomerTurnoverDataTable
    
    Private tabledtYearlyReceivableTurnover As dtYearlyReceivableTurnoverDataTable
    
    Private tabledtYearlyTurnover As dtYearlyTurnoverDataTable
    
    Private tabledtProfitAndLossByMonthAccrual As dtProfitAndLossByMonthAccrualDataTable
    
    Private tabledtProfitAndLossByMonthCash As dtProfitAndLossByMonthCashDataTable
    
    Private tabledtProfitAndLossByMonthAccountsAccrual As dtProfitAndLossByMonthAccountsAccrualDataTable
    
    Private tabledtClientIncomeAndExpenses As dtClientIncomeAndExpensesDataTable
    
    Private tabledtClientPayments As dtClientPaymentsDataTable
    
    Private tabledtProfitAndLossByMonthClient As dtProfitAndLossByMonthClientDataTable
    
    Private tabledtDetailedTransactions As dtDetailedTransactionsDataTable
    
    Private tabledtDetailedTransactionsMonthly As dtDetailedTransactionsMonthlyDataTable
    
    Private tabledtClients1 As dtClients1DataTable
    
    Private tableClientBills As ClientBillsDataTable
    
    Private tableDataTable2 As DataTable2DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
End Class
