Option Strict Off
Option Explicit On

Partial Public Class dsReports
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("dtPackageCollection")) Is Nothing) Then
                MyBase.Tables.Add(New dtPackageCollectionDataTable(ds.Tables("dtPackageCollection")))
            End If
            If (Not (ds.Tables("dtDailyReport")) Is Nothing) Then
                MyBase.Tables.Add(New dtDailyReportDataTable(ds.Tables("dtDailyReport")))
            End If
            If (Not (ds.Tables("dtSubmissionLetter")) Is Nothing) Then
                MyBase.Tables.Add(New dtSubmissionLetterDataTable(ds.Tables("dtSubmissionLetter")))
            End If
            If (Not (ds.Tables("dtLetterUser")) Is Nothing) Then
                MyBase.Tables.Add(New dtLetterUserDataTable(ds.Tables("dtLetterUser")))
            End If
            If (Not (ds.Tables("dtWayBill")) Is Nothing) Then
                MyBase.Tables.Add(New dtWayBillDataTable(ds.Tables("dtWayBill")))
            End If
            If (Not (ds.Tables("dtUnstuffingLetter")) Is Nothing) Then
                MyBase.Tables.Add(New dtUnstuffingLetterDataTable(ds.Tables("dtUnstuffingLetter")))
            End If
            If (Not (ds.Tables("dtContainerContents")) Is Nothing) Then
                MyBase.Tables.Add(New dtContainerContentsDataTable(ds.Tables("dtContainerContents")))
            End If
            If (Not (ds.Tables("dtReference")) Is Nothing) Then
                MyBase.Tables.Add(New dtReferenceDataTable(ds.Tables("dtReference")))
            End If
            If (Not (ds.Tables("dtUndertaking")) Is Nothing) Then
                MyBase.Tables.Add(New dtUndertakingDataTable(ds.Tables("dtUndertaking")))
            End If
            If (Not (ds.Tables("dtWarehouse")) Is Nothing) Then
                MyBase.Tables.Add(New dtWarehouseDataTable(ds.Tables("dtWarehouse")))
            End If
            If (Not (ds.Tables("dtWaiver")) Is Nothing) Then
                MyBase.Tables.Add(New dtWaiverDataTable(ds.Tables("dtWaiver")))
            End If
            If (Not (ds.Tables("dtDemurageDays")) Is Nothing) Then
                MyBase.Tables.Add(New dtDemurageDaysDataTable(ds.Tables("dtDemurageDays")))
            End If
            If (Not (ds.Tables("dtClearPartial")) Is Nothing) Then
                MyBase.Tables.Add(New dtClearPartialDataTable(ds.Tables("dtClearPartial")))
            End If
            If (Not (ds.Tables("dtPartialContainers")) Is Nothing) Then
                MyBase.Tables.Add(New dtPartialContainersDataTable(ds.Tables("dtPartialContainers")))
            End If
            If (Not (ds.Tables("dtWaiverShipLine")) Is Nothing) Then
                MyBase.Tables.Add(New dtWaiverShipLineDataTable(ds.Tables("dtWaiverShipLine")))
            End If
            If (Not (ds.Tables("dtAgentRefunds")) Is Nothing) Then
                MyBase.Tables.Add(New dtAgentRefundsDataTable(ds.Tables("dtAgentRefunds")))
            End If
            If (Not (ds.Tables("dtShippingLineRefunds")) Is Nothing) Then
                MyBase.Tables.Add(New dtShippingLineRefundsDataTable(ds.Tables("dtShippingLineRefunds")))
            End If
            If (Not (ds.Tables("dtCompanyAgentDeposits")) Is Nothing) Then
                MyBase.Tables.Add(New dtCompanyAgentDepositsDataTable(ds.Tables("dtCompanyAgentDeposits")))
            End If
            If (Not (ds.Tables("dtCompanyAgentRefunds")) Is Nothing) Then
                MyBase.Tables.Add(New dtCompanyAgentRefundsDataTable(ds.Tables("dtCompanyAgentRefunds")))
            End If
            If (Not (ds.Tables("dtCompanyShipLineDeposits")) Is Nothing) Then
                MyBase.Tables.Add(New dtCompanyShipLineDepositsDataTable(ds.Tables("dtCompanyShipLineDeposits")))
            End If
            If (Not (ds.Tables("dtCompanyShipLinetRefunds")) Is Nothing) Then
                MyBase.Tables.Add(New dtCompanyShipLinetRefundsDataTable(ds.Tables("dtCompanyShipLinetRefunds")))
            End If
            If (Not (ds.Tables("dtDepositRefundBalance")) Is Nothing) Then
                MyBase.Tables.Add(New dtDepositRefundBalanceDataTable(ds.Tables("dtDepositRefundBalance")))
            End If
            If (Not (ds.Tables("dtDateofIssue")) Is Nothing) Then
                MyBase.Tables.Add(New dtDateofIssueDataTable(ds.Tables("dtDateofIssue")))
            End If
            If (Not (ds.Tables("dtCustomerSales")) Is Nothing) Then
                MyBase.Tables.Add(New dtCustomerSalesDataTable(ds.Tables("dtCustomerSales")))
            End If
            If (Not (ds.Tables("dtContainerContents1")) Is Nothing) Then
                MyBase.Tables.Add(New dtContainerContents1DataTable(ds.Tables("dtContainerContents1")))
            End If
            If (Not (ds.Tables("dtChargesLedger")) Is Nothing) Then
                MyBase.Tables.Add(New dtChargesLedgerDataTable(ds.Tables("dtChargesLedger")))
            End If
            If (Not (ds.Tables("dtExportDrivers")) Is Nothing) Then
                MyBase.Tables.Add(New dtExportDriversDataTable(ds.Tables("dtExportDrivers")))
            End If
            If (Not (ds.Tables("dtVehicleExpenses")) Is Nothing) Then
                MyBase.Tables.Add(New dtVehicleExpensesDataTable(ds.Tables("dtVehicleExpenses")))
            End If
            If (Not (ds.Tables("dtVehicleProfit")) Is Nothing) Then
                MyBase.Tables.Add(New dtVehicleProfitDataTable(ds.Tables("dtVehicleProfit")))
            End If
            If (Not (ds.Tables("dtTransportCustomerProfit")) Is Nothing) Then
                MyBase.Tables.Add(New dtTransportCustomerProfitDataTable(ds.Tables("dtTransportCustomerProfit")))
            End If
            If (Not (ds.Tables("dtCustomerExpenses")) Is Nothing) Then
                MyBase.Tables.Add(New dtCustomerExpensesDataTable(ds.Tables("dtCustomerExpenses")))
            End If
            If (Not (ds.Tables("dtTransportSales")) Is Nothing) Then
                MyBase.Tables.Add(New dtTransportSalesDataTable(ds.Tables("dtTransportSales")))
            End If
            If (Not (ds.Tables("dtTotalExports")) Is Nothing) Then
                MyBase.Tables.Add(New dtTotalExportsDataTable(ds.Tables("dtTotalExports")))
            End If
            If (Not (ds.Tables("dtInvoiceTaxes")) Is Nothing) Then
                MyBase.Tables.Add(New dtInvoiceTaxesDataTable(ds.Tables("dtInvoiceTaxes")))
            End If
            If (Not (ds.Tables("dtDebtors")) Is Nothing) Then
                MyBase.Tables.Add(New dtDebtorsDataTable(ds.Tables("dtDebtors")))
            End If
            If (Not (ds.Tables("dtBankAccount")) Is Nothing) Then
                MyBase.Tables.Add(New dtBankAccountDataTable(ds.Tables("dtBankAccount")))
            End If
            If (Not (ds.Tables("dtCompanyDetails")) Is Nothing) Then
                MyBase.Tables.Add(New dtCompanyDetailsDataTable(ds.Tables("dtCompanyDetails")))
            End If
            If (Not (ds.Tables("dtCashAccountBF")) Is Nothing) Then
                MyBase.Tables.Add(New dtCashAccountBFDataTable(ds.Tables("dtCashAccountBF")))
            End If
            If (Not (ds.Tables("dtDates")) Is Nothing) Then
                MyBase.Tables.Add(New dtDatesDataTable(ds.Tables("dtDates")))
            End If
            If (Not (ds.Tables("dtPettyCashVoucher")) Is Nothing) Then
                MyBase.Tables.Add(New dtPettyCashVoucherDataTable(ds.Tables("dtPettyCashVoucher")))
            End If
            If (Not (ds.Tables("dtCompanyDetails1")) Is Nothing) Then
                MyBase.Tables.Add(New dtCompanyDetails1DataTable(ds.Tables("dtCompanyDetails1")))
            End If
            If (Not (ds.Tables("dtBankName")) Is Nothing) Then
                MyBase.Tables.Add(New dtBankNameDataTable(ds.Tables("dtBankName")))
            End If
            If (Not (ds.Tables("dtBankTransactions1")) Is Nothing) Then
                MyBase.Tables.Add(New dtBankTransactions1DataTable(ds.Tables("dtBankTransactions1")))
            End If
            If (Not (ds.Tables("dtBankTransactions")) Is Nothing) Then
                MyBase.Tables.Add(New dtBankTransactionsDataTable(ds.Tables("dtBankTransactions")))
            End If
            If (Not (ds.Tables("dtCurrency2")) Is Nothing) Then
                MyBase.Tables.Add(New dtCurrency2DataTable(ds.Tables("dtCurrency2")))
            End If
            If (Not (ds.Tables("dtCurrency")) Is Nothing) Then
                MyBase.Tables.Add(New dtCurrencyDataTable(ds.Tables("dtCurrency")))
            End If
            If (Not (ds.Tables("dtTrialBalance")) Is Nothing) Then
                MyBase.Tables.Add(New dtTrialBalanceDataTable(ds.Tables("dtTrialBalance")))
            End If
            If (Not (ds.Tables("dtAccountingPeriod")) Is Nothing) Then
                MyBase.Tables.Add(New dtAccountingPeriodDataTable(ds.Tables("dtAccountingPeriod")))
            End If
            If (Not (ds.Tables("dtBalanceSheet")) Is Nothing) Then
                MyBase.Tables.Add(New dtBalanceSheetDataTable(ds.Tables("dtBalanceSheet")))
            End If
            If (Not (ds.Tables("dtDebtors1")) Is Nothing) Then
                MyBase.Tables.Add(New dtDebtors1DataTable(ds.Tables("dtDebtors1")))
            End If
            If (Not (ds.Tables("dtBankAccount1")) Is Nothing) Then
                MyBase.Tables.Add(New dtBankAccount1DataTable(ds.Tables("dtBankAccount1")))
            End If
            If (Not (ds.Tables("dtBankName1")) Is Nothing) Then
                MyBase.Tables.Add(New dtBankName1DataTable(ds.Tables("dtBankName1")))
            End If
            If (Not (ds.Tables("dtBalanceSheetAssets")) Is Nothing) Then
                MyBase.Tables.Add(New dtBalanceSheetAssetsDataTable(ds.Tables("dtBalanceSheetAssets")))
            End If
            If (Not (ds.Tables("dtBalanceSheetProfit")) Is Nothing) Then
                MyBase.Tables.Add(New dtBalanceSheetProfitDataTable(ds.Tables("dtBalanceSheetProfit")))
            End If
            If (Not (ds.Tables("dtBalanceSheetEquity")) Is Nothing) Then
                MyBase.Tables.Add(New dtBalanceSheetEquityDataTable(ds.Tables("dtBalanceSheetEquity")))
            End If
            If (Not (ds.Tables("dtBalanceSheetLiability")) Is Nothing) Then
                MyBase.Tables.Add(New dtBalanceSheetLiabilityDataTable(ds.Tables("dtBalanceSheetLiability")))
            End If
            If (Not (ds.Tables("dtBillOfLading")) Is Nothing) Then
                MyBase.Tables.Add(New dtBillOfLadingDataTable(ds.Tables("dtBillOfLading")))
            End If
            If (Not (ds.Tables("dtContainers")) Is Nothing) Then
                MyBase.Tables.Add(New dtContainersDataTable(ds.Tables("dtContainers")))
            End If
            If (Not (ds.Tables("dtTitle")) Is Nothing) Then
                MyBase.Tables.Add(New dtTitleDataTable(ds.Tables("dtTitle")))
            End If
            If (Not (ds.Tables("dtTrackingEvents")) Is Nothing) Then
                MyBase.Tables.Add(New dtTrackingEventsDataTable(ds.Tables("dtTrackingEvents")))
            End If
            If (Not (ds.Tables("dtFumigation")) Is Nothing) Then
                MyBase.Tables.Add(New dtFumigationDataTable(ds.Tables("dtFumigation")))
            End If
            If (Not (ds.Tables("dtInvoiceCurrency")) Is Nothing) Then
                MyBase.Tables.Add(New dtInvoiceCurrencyDataTable(ds.Tables("dtInvoiceCurrency")))
            End If
            If (Not (ds.Tables("dtInvoiceDetailsCurrency")) Is Nothing) Then
                MyBase.Tables.Add(New dtInvoiceDetailsCurrencyDataTable(ds.Tables("dtInvoiceDetailsCurrency")))
            End If
            If (Not (ds.Tables("dtCurrency1")) Is Nothing) Then
                MyBase.Tables.Add(New dtCurrency1DataTable(ds.Tables("dtCurrency1")))
            End If
            If (Not (ds.Tables("dtDiscount")) Is Nothing) Then
                MyBase.Tables.Add(New dtDiscountDataTable(ds.Tables("dtDiscount")))
            End If
            If (Not (ds.Tables("dtCurRate")) Is Nothing) Then
                MyBase.Tables.Add(New dtCurRateDataTable(ds.Tables("dtCurRate")))
            End If
            If (Not (ds.Tables("dtInvoiceTerms")) Is Nothing) Then
                MyBase.Tables.Add(New dtInvoiceTermsDataTable(ds.Tables("dtInvoiceTerms")))
            End If
            If (Not (ds.Tables("dtAccountBF")) Is Nothing) Then
                MyBase.Tables.Add(New dtAccountBFDataTable(ds.Tables("dtAccountBF")))
            End If
            If (Not (ds.Tables("dtYardContainer")) Is Nothing) Then
                MyBase.Tables.Add(New dtYardContainerDataTable(ds.Tables("dtYardContainer")))
            End If
            If (Not (ds.Tables("dtClients")) Is Nothing) Then
                MyBase.Tables.Add(New dtClientsDataTable(ds.Tables("dtClients")))
            End If
            If (Not (ds.Tables("dtBankCurrency")) Is Nothing) Then
                MyBase.Tables.Add(New dtBankCurrencyDataTable(ds.Tables("dtBankCurrency")))
            End If
            If (Not (ds.Tables("dtCompanydetails")) Is Nothing) Then
                MyBase.Tables.Add(New _dtCompanydetailsDataTable(ds.Tables("dtCompanydetails")))
            End If
            If (Not (ds.Tables("dtPackageItems")) Is Nothing) Then
                MyBase.Tables.Add(New dtPackageItemsDataTable(ds.Tables("dtPackageItems")))
            End If
            If (Not (ds.Tables("dtFixedAssets")) Is Nothing) Then
                MyBase.Tables.Add(New dtFixedAssetsDataTable(ds.Tables("dtFixedAssets")))
            End If
            If (Not (ds.Tables("dtProjectTasks")) Is Nothing) Then
                MyBase.Tables.Add(New dtProjectTasksDataTable(ds.Tables("dtProjectTasks")))
            End If
            If (Not (ds.Tables("dtIssues")) Is Nothing) Then
                MyBase.Tables.Add(New dtIssuesDataTable(ds.Tables("dtIssues")))
            End If
            If (Not (ds.Tables("dtVehicleExpenseSummary")) Is Nothing) Then
                MyBase.Tables.Add(New dtVehicleExpenseSummaryDataTable(ds.Tables("dtVehicleExpenseSummary")))
            End If
            If (Not (ds.Tables("dtTotalContainers")) Is Nothing) Then
                MyBase.Tables.Add(New dtTotalContainersDataTable(ds.Tables("dtTotalContainers")))
            End If
            If (Not (ds.Tables("dtContainersReleased")) Is Nothing) Then
                MyBase.Tables.Add(New dtContainersReleasedDataTable(ds.Tables("dtContainersReleased")))
            End If
            If (Not (ds.Tables("dtTransportPaymentRequest")) Is Nothing) Then
                MyBase.Tables.Add(New dtTransportPaymentRequestDataTable(ds.Tables("dtTransportPaymentRequest")))
            End If
            If (Not (ds.Tables("dtTransportInsideTrucks")) Is Nothing) Then
                MyBase.Tables.Add(New dtTransportInsideTrucksDataTable(ds.Tables("dtTransportInsideTrucks")))
            End If
            If (Not (ds.Tables("dtTransportOutsideTrucks")) Is Nothing) Then
                MyBase.Tables.Add(New dtTransportOutsideTrucksDataTable(ds.Tables("dtTransportOutsideTrucks")))
            End If
            If (Not (ds.Tables("dtEmployee")) Is Nothing) Then
                MyBase.Tables.Add(New dtEmployeeDataTable(ds.Tables("dtEmployee")))
            End If
            If (Not (ds.Tables("dtTransportPaymentContainers")) Is Nothing) Then
                MyBase.Tables.Add(New dtTransportPaymentContainersDataTable(ds.Tables("dtTransportPaymentContainers")))
            End If
            If (Not (ds.Tables("dtWarehousePackages")) Is Nothing) Then
                MyBase.Tables.Add(New dtWarehousePackagesDataTable(ds.Tables("dtWarehousePackages")))
            End If
            If (Not (ds.Tables("dtMemoTable")) Is Nothing) Then
                MyBase.Tables.Add(New dtMemoTableDataTable(ds.Tables("dtMemoTable")))
            End If
            If (Not (ds.Tables("dtInvoiceAge")) Is Nothing) Then
                MyBase.Tables.Add(New dtInvoiceAgeDataTable(ds.Tables("dtInvoiceAge")))
            End If
            If (Not (ds.Tables("dtBLCopies")) Is Nothing) Then
                MyBase.Tables.Add(New dtBLCopiesDataTable(ds.Tables("dtBLCopies")))
            End If
            If (Not (ds.Tables("dtSMS")) Is Nothing) Then
                MyBase.Tables.Add(New dtSMSDataTable(ds.Tables("dtSMS")))
            End If
            If (Not (ds.Tables("dtMarketingCampaign")) Is Nothing) Then
                MyBase.Tables.Add(New dtMarketingCampaignDataTable(ds.Tables("dtMarketingCampaign")))
            End If
            If (Not (ds.Tables("DataTable1")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable1DataTable(ds.Tables("DataTable1")))
            End If
            If (Not (ds.Tables("dtEmailAudit")) Is Nothing) Then
                MyBase.Tables.Add(New dtEmailAuditDataTable(ds.Tables("dtEmailAudit")))
            End If
            If (Not (ds.Tables("dtTransportInsideTrucks1")) Is Nothing) Then
                MyBase.Tables.Add(New dtTransportInsideTrucks1DataTable(ds.Tables("dtTransportInsideTrucks1")))
            End If
            If (Not (ds.Tables("dtTransportOutsideTrucks1")) Is Nothing) Then
                MyBase.Tables.Add(New dtTransportOutsideTrucks1DataTable(ds.Tables("dtTransportOutsideTrucks1")))
            End If
            If (Not (ds.Tables("dtContainersReleasedAirport")) Is Nothing) Then
                MyBase.Tables.Add(New dtContainersReleasedAirportDataTable(ds.Tables("dtContainersReleasedAirport")))
            End If
            If (Not (ds.Tables("dtInterchangeSummary")) Is Nothing) Then
                MyBase.Tables.Add(New dtInterchangeSummaryDataTable(ds.Tables("dtInterchangeSummary")))
            End If
            If (Not (ds.Tables("dtInterchangeWaybill")) Is Nothing) Then
                MyBase.Tables.Add(New dtInterchangeWaybillDataTable(ds.Tables("dtInterchangeWaybill")))
            End If
            If (Not (ds.Tables("dtContainersReleasedExWarehousing")) Is Nothing) Then
                MyBase.Tables.Add(New dtContainersReleasedExWarehousingDataTable(ds.Tables("dtContainersReleasedExWarehousing")))
            End If
            If (Not (ds.Tables("dtInvoiceAgeByBL")) Is Nothing) Then
                MyBase.Tables.Add(New dtInvoiceAgeByBLDataTable(ds.Tables("dtInvoiceAgeByBL")))
            End If
            If (Not (ds.Tables("dtProfitAndLossByMonth")) Is Nothing) Then
                MyBase.Tables.Add(New dtProfitAndLossByMonthDataTable(ds.Tables("dtProfitAndLossByMonth")))
            End If
            If (Not (ds.Tables("dtAccountNameCurrency")) Is Nothing) Then
                MyBase.Tables.Add(New dtAccountNameCurrencyDataTable(ds.Tables("dtAccountNameCurrency")))
            End If
            If (Not (ds.Tables("dtCompanyExpenses")) Is Nothing) Then
                MyBase.Tables.Add(New dtCompanyExpensesDataTable(ds.Tables("dtCompanyExpenses")))
            End If
            If (Not (ds.Tables("dtExpensesBreakdown")) Is Nothing) Then
                MyBase.Tables.Add(New dtExpensesBreakdownDataTable(ds.Tables("dtExpensesBreakdown")))
            End If
            If (Not (ds.Tables("dtVendorAge")) Is Nothing) Then
                MyBase.Tables.Add(New dtVendorAgeDataTable(ds.Tables("dtVendorAge")))
            End If
            If (Not (ds.Tables("dtIncomeTax")) Is Nothing) Then
                MyBase.Tables.Add(New dtIncomeTaxDataTable(ds.Tables("dtIncomeTax")))
            End If
            If (Not (ds.Tables("dtInterestPaid")) Is Nothing) Then
                MyBase.Tables.Add(New dtInterestPaidDataTable(ds.Tables("dtInterestPaid")))
            End If
            If (Not (ds.Tables("dtCashFlowReceivables")) Is Nothing) Then
                MyBase.Tables.Add(New dtCashFlowReceivablesDataTable(ds.Tables("dtCashFlowReceivables")))
            End If
            If (Not (ds.Tables("dtCashFlowPayables")) Is Nothing) Then
                MyBase.Tables.Add(New dtCashFlowPayablesDataTable(ds.Tables("dtCashFlowPayables")))
            End If
            If (Not (ds.Tables("dtCashFlowInventory")) Is Nothing) Then
                MyBase.Tables.Add(New dtCashFlowInventoryDataTable(ds.Tables("dtCashFlowInventory")))
            End If
            If (Not (ds.Tables("dtCashFlowNonCash")) Is Nothing) Then
                MyBase.Tables.Add(New dtCashFlowNonCashDataTable(ds.Tables("dtCashFlowNonCash")))
            End If
            If (Not (ds.Tables("dtVendorTurnover")) Is Nothing) Then
                MyBase.Tables.Add(New dtVendorTurnoverDataTable(ds.Tables("dtVendorTurnover")))
            End If
            If (Not (ds.Tables("dtCustomerTurnover")) Is Nothing) Then
                MyBase.Tables.Add(New dtCustomerTurnoverDataTable(ds.Tables("dtCustomerTurnover")))
            End If
            If (Not (ds.Tables("dtYearlyReceivableTurnover")) Is Nothing) Then
                MyBase.Tables.Add(New dtYearlyReceivableTurnoverDataTable(ds.Tables("dtYearlyReceivableTurnover")))
            End If
            If (Not (ds.Tables("dtYearlyTurnover")) Is Nothing) Then
                MyBase.Tables.Add(New dtYearlyTurnoverDataTable(ds.Tables("dtYearlyTurnover")))
            End If
            If (Not (ds.Tables("dtProfitAndLossByMonthAccrual")) Is Nothing) Then
                MyBase.Tables.Add(New dtProfitAndLossByMonthAccrualDataTable(ds.Tables("dtProfitAndLossByMonthAccrual")))
            End If
            If (Not (ds.Tables("dtProfitAndLossByMonthCash")) Is Nothing) Then
                MyBase.Tables.Add(New dtProfitAndLossByMonthCashDataTable(ds.Tables("dtProfitAndLossByMonthCash")))
            End If
            If (Not (ds.Tables("dtProfitAndLossByMonthAccountsAccrual")) Is Nothing) Then
                MyBase.Tables.Add(New dtProfitAndLossByMonthAccountsAccrualDataTable(ds.Tables("dtProfitAndLossByMonthAccountsAccrual")))
            End If
            If (Not (ds.Tables("dtClientIncomeAndExpenses")) Is Nothing) Then
                MyBase.Tables.Add(New dtClientIncomeAndExpensesDataTable(ds.Tables("dtClientIncomeAndExpenses")))
            End If
            If (Not (ds.Tables("dtClientPayments")) Is Nothing) Then
                MyBase.Tables.Add(New dtClientPaymentsDataTable(ds.Tables("dtClientPayments")))
            End If
            If (Not (ds.Tables("dtProfitAndLossByMonthClient")) Is Nothing) Then
                MyBase.Tables.Add(New dtProfitAndLossByMonthClientDataTable(ds.Tables("dtProfitAndLossByMonthClient")))
            End If
            If (Not (ds.Tables("dtDetailedTransactions")) Is Nothing) Then
                MyBase.Tables.Add(New dtDetailedTransactionsDataTable(ds.Tables("dtDetailedTransactions")))
            End If
            If (Not (ds.Tables("dtDetailedTransactionsMonthly")) Is Nothing) Then
                MyBase.Tables.Add(New dtDetailedTransactionsMonthlyDataTable(ds.Tables("dtDetailedTransactionsMonthly")))
            End If
            If (Not (ds.Tables("dtClients1")) Is Nothing) Then
                MyBase.Tables.Add(New dtClients1DataTable(ds.Tables("dtClients1")))
            End If
            If (Not (ds.Tables("ClientBills")) Is Nothing) Then
                MyBase.Tables.Add(New ClientBillsDataTable(ds.Tables("ClientBills")))
            End If
            If (Not (ds.Tables("DataTable2")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable2DataTable(ds.Tables("DataTable2")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtPackageCollection() As dtPackageCollectionDataTable
        Get
            Return Me.tabledtPackageCollection
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDailyReport() As dtDailyReportDataTable
        Get
            Return Me.tabledtDailyReport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSubmissionLetter() As dtSubmissionLetterDataTable
        Get
            Return Me.tabledtSubmissionLetter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtLetterUser() As dtLetterUserDataTable
        Get
            Return Me.tabledtLetterUser
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtWayBill() As dtWayBillDataTable
        Get
            Return Me.tabledtWayBill
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtUnstuffingLetter() As dtUnstuffingLetterDataTable
        Get
            Return Me.tabledtUnstuffingLetter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtContainerContents() As dtContainerContentsDataTable
        Get
            Return Me.tabledtContainerContents
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtReference() As dtReferenceDataTable
        Get
            Return Me.tabledtReference
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtUndertaking() As dtUndertakingDataTable
        Get
            Return Me.tabledtUndertaking
        End Get
    End Property
    
End Class
