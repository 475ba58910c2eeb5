Partial Public Class DAccounting
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabledtDailySummary = CType(MyBase.Tables("dtDailySummary"),dtDailySummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDailySummary) Is Nothing) Then
                Me.tabledtDailySummary.InitVars
            End If
        End If
        Me.tabledtDate = CType(MyBase.Tables("dtDate"),dtDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDate) Is Nothing) Then
                Me.tabledtDate.InitVars
            End If
        End If
        Me.tabledtCustomerAccDetails = CType(MyBase.Tables("dtCustomerAccDetails"),dtCustomerAccDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCustomerAccDetails) Is Nothing) Then
                Me.tabledtCustomerAccDetails.InitVars
            End If
        End If
        Me.tabledtDayBookPettyCashPayments = CType(MyBase.Tables("dtDayBookPettyCashPayments"),dtDayBookPettyCashPaymentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDayBookPettyCashPayments) Is Nothing) Then
                Me.tabledtDayBookPettyCashPayments.InitVars
            End If
        End If
        Me.tabledtDayBookCustReceipt = CType(MyBase.Tables("dtDayBookCustReceipt"),dtDayBookCustReceiptDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDayBookCustReceipt) Is Nothing) Then
                Me.tabledtDayBookCustReceipt.InitVars
            End If
        End If
        Me.tabledtDayBookExpensesShippingLine = CType(MyBase.Tables("dtDayBookExpensesShippingLine"),dtDayBookExpensesShippingLineDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDayBookExpensesShippingLine) Is Nothing) Then
                Me.tabledtDayBookExpensesShippingLine.InitVars
            End If
        End If
        Me.tabledtDayBookCustDeposits = CType(MyBase.Tables("dtDayBookCustDeposits"),dtDayBookCustDepositsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDayBookCustDeposits) Is Nothing) Then
                Me.tabledtDayBookCustDeposits.InitVars
            End If
        End If
        Me.tabledtDayBookInvoices = CType(MyBase.Tables("dtDayBookInvoices"),dtDayBookInvoicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDayBookInvoices) Is Nothing) Then
                Me.tabledtDayBookInvoices.InitVars
            End If
        End If
        Me.tabledtDayBookRefundPayments = CType(MyBase.Tables("dtDayBookRefundPayments"),dtDayBookRefundPaymentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDayBookRefundPayments) Is Nothing) Then
                Me.tabledtDayBookRefundPayments.InitVars
            End If
        End If
        Me.tabledtDayBookPettyCashTransactions = CType(MyBase.Tables("dtDayBookPettyCashTransactions"),dtDayBookPettyCashTransactionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDayBookPettyCashTransactions) Is Nothing) Then
                Me.tabledtDayBookPettyCashTransactions.InitVars
            End If
        End If
        Me.tabledtDayBookExpensesShippingAgent = CType(MyBase.Tables("dtDayBookExpensesShippingAgent"),dtDayBookExpensesShippingAgentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDayBookExpensesShippingAgent) Is Nothing) Then
                Me.tabledtDayBookExpensesShippingAgent.InitVars
            End If
        End If
        Me.tabledtDriverAccDetails = CType(MyBase.Tables("dtDriverAccDetails"),dtDriverAccDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDriverAccDetails) Is Nothing) Then
                Me.tabledtDriverAccDetails.InitVars
            End If
        End If
        Me.tabledtCashAccount = CType(MyBase.Tables("dtCashAccount"),dtCashAccountDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCashAccount) Is Nothing) Then
                Me.tabledtCashAccount.InitVars
            End If
        End If
        Me.tabledtCashAccountBF = CType(MyBase.Tables("dtCashAccountBF"),dtCashAccountBFDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCashAccountBF) Is Nothing) Then
                Me.tabledtCashAccountBF.InitVars
            End If
        End If
        Me.tabledtBankAccount = CType(MyBase.Tables("dtBankAccount"),dtBankAccountDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBankAccount) Is Nothing) Then
                Me.tabledtBankAccount.InitVars
            End If
        End If
        Me.tabledtBankName = CType(MyBase.Tables("dtBankName"),dtBankNameDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBankName) Is Nothing) Then
                Me.tabledtBankName.InitVars
            End If
        End If
        Me.tabledtApproveSummary = CType(MyBase.Tables("dtApproveSummary"),dtApproveSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtApproveSummary) Is Nothing) Then
                Me.tabledtApproveSummary.InitVars
            End If
        End If
        Me.tabledtDayBookCustDiscount = CType(MyBase.Tables("dtDayBookCustDiscount"),dtDayBookCustDiscountDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDayBookCustDiscount) Is Nothing) Then
                Me.tabledtDayBookCustDiscount.InitVars
            End If
        End If
        Me.tabledtDiscount = CType(MyBase.Tables("dtDiscount"),dtDiscountDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDiscount) Is Nothing) Then
                Me.tabledtDiscount.InitVars
            End If
        End If
        Me.tabledtIncomeStatementBills = CType(MyBase.Tables("dtIncomeStatementBills"),dtIncomeStatementBillsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtIncomeStatementBills) Is Nothing) Then
                Me.tabledtIncomeStatementBills.InitVars
            End If
        End If
        Me.tabledtIncomeStatementPettyCash = CType(MyBase.Tables("dtIncomeStatementPettyCash"),dtIncomeStatementPettyCashDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtIncomeStatementPettyCash) Is Nothing) Then
                Me.tabledtIncomeStatementPettyCash.InitVars
            End If
        End If
        Me.tabledtIncomeStatementMasterExp = CType(MyBase.Tables("dtIncomeStatementMasterExp"),dtIncomeStatementMasterExpDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtIncomeStatementMasterExp) Is Nothing) Then
                Me.tabledtIncomeStatementMasterExp.InitVars
            End If
        End If
        Me.tabledtIncomeStatementServiceCharges = CType(MyBase.Tables("dtIncomeStatementServiceCharges"),dtIncomeStatementServiceChargesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtIncomeStatementServiceCharges) Is Nothing) Then
                Me.tabledtIncomeStatementServiceCharges.InitVars
            End If
        End If
        Me.tabledtIncomeStatementShipCharges = CType(MyBase.Tables("dtIncomeStatementShipCharges"),dtIncomeStatementShipChargesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtIncomeStatementShipCharges) Is Nothing) Then
                Me.tabledtIncomeStatementShipCharges.InitVars
            End If
        End If
        Me.tabledtDayBookBillsPayable = CType(MyBase.Tables("dtDayBookBillsPayable"),dtDayBookBillsPayableDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDayBookBillsPayable) Is Nothing) Then
                Me.tabledtDayBookBillsPayable.InitVars
            End If
        End If
        Me.tabledtDayBookBillsPaid = CType(MyBase.Tables("dtDayBookBillsPaid"),dtDayBookBillsPaidDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDayBookBillsPaid) Is Nothing) Then
                Me.tabledtDayBookBillsPaid.InitVars
            End If
        End If
        Me.tabledtInterestIncome = CType(MyBase.Tables("dtInterestIncome"),dtInterestIncomeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtInterestIncome) Is Nothing) Then
                Me.tabledtInterestIncome.InitVars
            End If
        End If
        Me.tabledtBankCharges = CType(MyBase.Tables("dtBankCharges"),dtBankChargesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBankCharges) Is Nothing) Then
                Me.tabledtBankCharges.InitVars
            End If
        End If
        Me.tabledtSalaryExpense = CType(MyBase.Tables("dtSalaryExpense"),dtSalaryExpenseDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSalaryExpense) Is Nothing) Then
                Me.tabledtSalaryExpense.InitVars
            End If
        End If
        Me.tabledtIncomeTaxExpense = CType(MyBase.Tables("dtIncomeTaxExpense"),dtIncomeTaxExpenseDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtIncomeTaxExpense) Is Nothing) Then
                Me.tabledtIncomeTaxExpense.InitVars
            End If
        End If
        Me.tabledtSSFExpense = CType(MyBase.Tables("dtSSFExpense"),dtSSFExpenseDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSSFExpense) Is Nothing) Then
                Me.tabledtSSFExpense.InitVars
            End If
        End If
        Me.tabledtDayBookSalaryPayments = CType(MyBase.Tables("dtDayBookSalaryPayments"),dtDayBookSalaryPaymentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDayBookSalaryPayments) Is Nothing) Then
                Me.tabledtDayBookSalaryPayments.InitVars
            End If
        End If
        Me.tabledtDayBookEmployeeLoan = CType(MyBase.Tables("dtDayBookEmployeeLoan"),dtDayBookEmployeeLoanDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDayBookEmployeeLoan) Is Nothing) Then
                Me.tabledtDayBookEmployeeLoan.InitVars
            End If
        End If
        Me.tabledtDayBookEmployeeLoanRePayment = CType(MyBase.Tables("dtDayBookEmployeeLoanRePayment"),dtDayBookEmployeeLoanRePaymentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDayBookEmployeeLoanRePayment) Is Nothing) Then
                Me.tabledtDayBookEmployeeLoanRePayment.InitVars
            End If
        End If
        Me.tabledtDayBookShippinglineRefund = CType(MyBase.Tables("dtDayBookShippinglineRefund"),dtDayBookShippinglineRefundDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDayBookShippinglineRefund) Is Nothing) Then
                Me.tabledtDayBookShippinglineRefund.InitVars
            End If
        End If
        Me.tabledtDayBookShippingAgentRefund = CType(MyBase.Tables("dtDayBookShippingAgentRefund"),dtDayBookShippingAgentRefundDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDayBookShippingAgentRefund) Is Nothing) Then
                Me.tabledtDayBookShippingAgentRefund.InitVars
            End If
        End If
        Me.tabledtCompanyRefund = CType(MyBase.Tables("dtCompanyRefund"),dtCompanyRefundDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCompanyRefund) Is Nothing) Then
                Me.tabledtCompanyRefund.InitVars
            End If
        End If
        Me.tabledtClientRefund = CType(MyBase.Tables("dtClientRefund"),dtClientRefundDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtClientRefund) Is Nothing) Then
                Me.tabledtClientRefund.InitVars
            End If
        End If
        Me.tabledtCompanyRefund1 = CType(MyBase.Tables("dtCompanyRefund1"),dtCompanyRefund1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCompanyRefund1) Is Nothing) Then
                Me.tabledtCompanyRefund1.InitVars
            End If
        End If
        Me.tabledtDayBookShipperReceipt = CType(MyBase.Tables("dtDayBookShipperReceipt"),dtDayBookShipperReceiptDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDayBookShipperReceipt) Is Nothing) Then
                Me.tabledtDayBookShipperReceipt.InitVars
            End If
        End If
        Me.tabledtDayBookShipperInvoices = CType(MyBase.Tables("dtDayBookShipperInvoices"),dtDayBookShipperInvoicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDayBookShipperInvoices) Is Nothing) Then
                Me.tabledtDayBookShipperInvoices.InitVars
            End If
        End If
        Me.tabledtDayBookShipperRefunds = CType(MyBase.Tables("dtDayBookShipperRefunds"),dtDayBookShipperRefundsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDayBookShipperRefunds) Is Nothing) Then
                Me.tabledtDayBookShipperRefunds.InitVars
            End If
        End If
        Me.tabledtTransportExpenses = CType(MyBase.Tables("dtTransportExpenses"),dtTransportExpensesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTransportExpenses) Is Nothing) Then
                Me.tabledtTransportExpenses.InitVars
            End If
        End If
        Me.tabledtIncomeStatementExpenses = CType(MyBase.Tables("dtIncomeStatementExpenses"),dtIncomeStatementExpensesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtIncomeStatementExpenses) Is Nothing) Then
                Me.tabledtIncomeStatementExpenses.InitVars
            End If
        End If
        Me.tabledtIncomeStatementWHT = CType(MyBase.Tables("dtIncomeStatementWHT"),dtIncomeStatementWHTDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtIncomeStatementWHT) Is Nothing) Then
                Me.tabledtIncomeStatementWHT.InitVars
            End If
        End If
        Me.tabledtExpensesByMonths = CType(MyBase.Tables("dtExpensesByMonths"),dtExpensesByMonthsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtExpensesByMonths) Is Nothing) Then
                Me.tabledtExpensesByMonths.InitVars
            End If
        End If
        Me.tabledtChequeExpenses = CType(MyBase.Tables("dtChequeExpenses"),dtChequeExpensesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtChequeExpenses) Is Nothing) Then
                Me.tabledtChequeExpenses.InitVars
            End If
        End If
        Me.tabledtPettyCashPayments = CType(MyBase.Tables("dtPettyCashPayments"),dtPettyCashPaymentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPettyCashPayments) Is Nothing) Then
                Me.tabledtPettyCashPayments.InitVars
            End If
        End If
        Me.tabledtLocalCurrency = CType(MyBase.Tables("dtLocalCurrency"),dtLocalCurrencyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtLocalCurrency) Is Nothing) Then
                Me.tabledtLocalCurrency.InitVars
            End If
        End If
        Me.tabledtTransLiabilities = CType(MyBase.Tables("dtTransLiabilities"),dtTransLiabilitiesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTransLiabilities) Is Nothing) Then
                Me.tabledtTransLiabilities.InitVars
            End If
        End If
        Me.tabledtClientInvoiceList = CType(MyBase.Tables("dtClientInvoiceList"),dtClientInvoiceListDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtClientInvoiceList) Is Nothing) Then
                Me.tabledtClientInvoiceList.InitVars
            End If
        End If
        Me.tabledtReconciliationStatement = CType(MyBase.Tables("dtReconciliationStatement"),dtReconciliationStatementDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtReconciliationStatement) Is Nothing) Then
                Me.tabledtReconciliationStatement.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DAccounting"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DAccounting.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabledtDailySummary = New dtDailySummaryDataTable()
        MyBase.Tables.Add(Me.tabledtDailySummary)
        Me.tabledtDate = New dtDateDataTable()
        MyBase.Tables.Add(Me.tabledtDate)
        Me.tabledtCustomerAccDetails = New dtCustomerAccDetailsDataTable()
        MyBase.Tables.Add(Me.tabledtCustomerAccDetails)
        Me.tabledtDayBookPettyCashPayments = New dtDayBookPettyCashPaymentsDataTable()
        MyBase.Tables.Add(Me.tabledtDayBookPettyCashPayments)
        Me.tabledtDayBookCustReceipt = New dtDayBookCustReceiptDataTable()
        MyBase.Tables.Add(Me.tabledtDayBookCustReceipt)
        Me.tabledtDayBookExpensesShippingLine = New dtDayBookExpensesShippingLineDataTable()
        MyBase.Tables.Add(Me.tabledtDayBookExpensesShippingLine)
        Me.tabledtDayBookCustDeposits = New dtDayBookCustDepositsDataTable()
        MyBase.Tables.Add(Me.tabledtDayBookCustDeposits)
        Me.tabledtDayBookInvoices = New dtDayBookInvoicesDataTable()
        MyBase.Tables.Add(Me.tabledtDayBookInvoices)
        Me.tabledtDayBookRefundPayments = New dtDayBookRefundPaymentsDataTable()
        MyBase.Tables.Add(Me.tabledtDayBookRefundPayments)
        Me.tabledtDayBookPettyCashTransactions = New dtDayBookPettyCashTransactionsDataTable()
        MyBase.Tables.Add(Me.tabledtDayBookPettyCashTransactions)
        Me.tabledtDayBookExpensesShippingAgent = New dtDayBookExpensesShippingAgentDataTable()
        MyBase.Tables.Add(Me.tabledtDayBookExpensesShippingAgent)
        Me.tabledtDriverAccDetails = New dtDriverAccDetailsDataTable()
        MyBase.Tables.Add(Me.tabledtDriverAccDetails)
        Me.tabledtCashAccount = New dtCashAccountDataTable()
        MyBase.Tables.Add(Me.tabledtCashAccount)
        Me.tabledtCashAccountBF = New dtCashAccountBFDataTable()
        MyBase.Tables.Add(Me.tabledtCashAccountBF)
        Me.tabledtBankAccount = New dtBankAccountDataTable()
        MyBase.Tables.Add(Me.tabledtBankAccount)
        Me.tabledtBankName = New dtBankNameDataTable()
        MyBase.Tables.Add(Me.tabledtBankName)
        Me.tabledtApproveSummary = New dtApproveSummaryDataTable()
        MyBase.Tables.Add(Me.tabledtApproveSummary)
        Me.tabledtDayBookCustDiscount = New dtDayBookCustDiscountDataTable()
        MyBase.Tables.Add(Me.tabledtDayBookCustDiscount)
        Me.tabledtDiscount = New dtDiscountDataTable()
        MyBase.Tables.Add(Me.tabledtDiscount)
        Me.tabledtIncomeStatementBills = New dtIncomeStatementBillsDataTable()
        MyBase.Tables.Add(Me.tabledtIncomeStatementBills)
        Me.tabledtIncomeStatementPettyCash = New dtIncomeStatementPettyCashDataTable()
        MyBase.Tables.Add(Me.tabledtIncomeStatementPettyCash)
        Me.tabledtIncomeStatementMasterExp = New dtIncomeStatementMasterExpDataTable()
        MyBase.Tables.Add(Me.tabledtIncomeStatementMasterExp)
        Me.tabledtIncomeStatementServiceCharges = New dtIncomeStatementServiceChargesDataTable()
        MyBase.Tables.Add(Me.tabledtIncomeStatementServiceCharges)
        Me.tabledtIncomeStatementShipCharges = New dtIncomeStatementShipChargesDataTable()
        MyBase.Tables.Add(Me.tabledtIncomeStatementShipCharges)
        Me.tabledtDayBookBillsPayable = New dtDayBookBillsPayableDataTable()
        MyBase.Tables.Add(Me.tabledtDayBookBillsPayable)
        Me.tabledtDayBookBillsPaid = New dtDayBookBillsPaidDataTable()
        MyBase.Tables.Add(Me.tabledtDayBookBillsPaid)
        Me.tabledtInterestIncome = New dtInterestIncomeDataTable()
        MyBase.Tables.Add(Me.tabledtInterestIncome)
        Me.tabledtBankCharges = New dtBankChargesDataTable()
        MyBase.Tables.Add(Me.tabledtBankCharges)
        Me.tabledtSalaryExpense = New dtSalaryExpenseDataTable()
        MyBase.Tables.Add(Me.tabledtSalaryExpense)
        Me.tabledtIncomeTaxExpense = New dtIncomeTaxExpenseDataTable()
        MyBase.Tables.Add(Me.tabledtIncomeTaxExpense)
        Me.tabledtSSFExpense = New dtSSFExpenseDataTable()
        MyBase.Tables.Add(Me.tabledtSSFExpense)
        Me.tabledtDayBookSalaryPayments = New dtDayBookSalaryPaymentsDataTable()
        MyBase.Tables.Add(Me.tabledtDayBookSalaryPayments)
        Me.tabledtDayBookEmployeeLoan = New dtDayBookEmployeeLoanDataTable()
        MyBase.Tables.Add(Me.tabledtDayBookEmployeeLoan)
        Me.tabledtDayBookEmployeeLoanRePayment = New dtDayBookEmployeeLoanRePaymentDataTable()
        MyBase.Tables.Add(Me.tabledtDayBookEmployeeLoanRePayment)
        Me.tabledtDayBookShippinglineRefund = New dtDayBookShippinglineRefundDataTable()
        MyBase.Tables.Add(Me.tabledtDayBookShippinglineRefund)
        Me.tabledtDayBookShippingAgentRefund = New dtDayBookShippingAgentRefundDataTable()
        MyBase.Tables.Add(Me.tabledtDayBookShippingAgentRefund)
        Me.tabledtCompanyRefund = New dtCompanyRefundDataTable()
        MyBase.Tables.Add(Me.tabledtCompanyRefund)
        Me.tabledtClientRefund = New dtClientRefundDataTable()
        MyBase.Tables.Add(Me.tabledtClientRefund)
        Me.tabledtCompanyRefund1 = New dtCompanyRefund1DataTable()
        MyBase.Tables.Add(Me.tabledtCompanyRefund1)
        Me.tabledtDayBookShipperReceipt = New dtDayBookShipperReceiptDataTable()
        MyBase.Tables.Add(Me.tabledtDayBookShipperReceipt)
        Me.tabledtDayBookShipperInvoices = New dtDayBookShipperInvoicesDataTable()
        MyBase.Tables.Add(Me.tabledtDayBookShipperInvoices)
        Me.tabledtDayBookShipperRefunds = New dtDayBookShipperRefundsDataTable()
        MyBase.Tables.Add(Me.tabledtDayBookShipperRefunds)
        Me.tabledtTransportExpenses = New dtTransportExpensesDataTable()
        MyBase.Tables.Add(Me.tabledtTransportExpenses)
        Me.tabledtIncomeStatementExpenses = New dtIncomeStatementExpensesDataTable()
        MyBase.Tables.Add(Me.tabledtIncomeStatementExpenses)
        Me.tabledtIncomeStatementWHT = New dtIncomeStatementWHTDataTable()
        MyBase.Tables.Add(Me.tabledtIncomeStatementWHT)
        Me.tabledtExpensesByMonths = New dtExpensesByMonthsDataTable()
        MyBase.Tables.Add(Me.tabledtExpensesByMonths)
        Me.tabledtChequeExpenses = New dtChequeExpensesDataTable()
        MyBase.Tables.Add(Me.tabledtChequeExpenses)
        Me.tabledtPettyCashPayments = New dtPettyCashPaymentsDataTable()
        MyBase.Tables.Add(Me.tabledtPettyCashPayments)
        Me.tabledtLocalCurrency = New dtLocalCurrencyDataTable()
        MyBase.Tables.Add(Me.tabledtLocalCurrency)
        Me.tabledtTransLiabilities = New dtTransLiabilitiesDataTable()
        MyBase.Tables.Add(Me.tabledtTransLiabilities)
        Me.tabledtClientInvoiceList = New dtClientInvoiceListDataTable()
        MyBase.Tables.Add(Me.tabledtClientInvoiceList)
        Me.tabledtReconciliationStatement = New dtReconciliationStatementDataTable()
        MyBase.Tables.Add(Me.tabledtReconciliationStatement)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtDailySummary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtDate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtCustomerAccDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtDayBookPettyCashPayments() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtDayBookCustReceipt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtDayBookExpensesShippingLine() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtDayBookCustDeposits() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtDayBookInvoices() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtDayBookRefundPayments() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtDayBookPettyCashTransactions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtDayBookExpensesShippingAgent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtDriverAccDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtCashAccount() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtCashAccountBF() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtBankAccount() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtBankName() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtApproveSummary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtDayBookCustDiscount() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtDiscount() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtIncomeStatementBills() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtIncomeStatementPettyCash() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtIncomeStatementMasterExp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtIncomeStatementServiceCharges() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtIncomeStatementShipCharges() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtDayBookBillsPayable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtDayBookBillsPaid() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtInterestIncome() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtBankCharges() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtSalaryExpense() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtIncomeTaxExpense() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtSSFExpense() As Boolean
        Return false
    End Function
    
End Class
