'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DAccounting"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DAccounting
    Inherits Global.System.Data.DataSet
    
    Private tabledtDailySummary As dtDailySummaryDataTable
    
    Private tabledtDate As dtDateDataTable
    
    Private tabledtCustomerAccDetails As dtCustomerAccDetailsDataTable
    
    Private tabledtDayBookPettyCashPayments As dtDayBookPettyCashPaymentsDataTable
    
    Private tabledtDayBookCustReceipt As dtDayBookCustReceiptDataTable
    
    Private tabledtDayBookExpensesShippingLine As dtDayBookExpensesShippingLineDataTable
    
    Private tabledtDayBookCustDeposits As dtDayBookCustDepositsDataTable
    
    Private tabledtDayBookInvoices As dtDayBookInvoicesDataTable
    
    Private tabledtDayBookRefundPayments As dtDayBookRefundPaymentsDataTable
    
    Private tabledtDayBookPettyCashTransactions As dtDayBookPettyCashTransactionsDataTable
    
    Private tabledtDayBookExpensesShippingAgent As dtDayBookExpensesShippingAgentDataTable
    
    Private tabledtDriverAccDetails As dtDriverAccDetailsDataTable
    
    Private tabledtCashAccount As dtCashAccountDataTable
    
    Private tabledtCashAccountBF As dtCashAccountBFDataTable
    
    Private tabledtBankAccount As dtBankAccountDataTable
    
    Private tabledtBankName As dtBankNameDataTable
    
    Private tabledtApproveSummary As dtApproveSummaryDataTable
    
    Private tabledtDayBookCustDiscount As dtDayBookCustDiscountDataTable
    
    Private tabledtDiscount As dtDiscountDataTable
    
    Private tabledtIncomeStatementBills As dtIncomeStatementBillsDataTable
    
    Private tabledtIncomeStatementPettyCash As dtIncomeStatementPettyCashDataTable
    
    Private tabledtIncomeStatementMasterExp As dtIncomeStatementMasterExpDataTable
    
    Private tabledtIncomeStatementServiceCharges As dtIncomeStatementServiceChargesDataTable
    
    Private tabledtIncomeStatementShipCharges As dtIncomeStatementShipChargesDataTable
    
    Private tabledtDayBookBillsPayable As dtDayBookBillsPayableDataTable
    
    Private tabledtDayBookBillsPaid As dtDayBookBillsPaidDataTable
    
    Private tabledtInterestIncome As dtInterestIncomeDataTable
    
    Private tabledtBankCharges As dtBankChargesDataTable
    
    Private tabledtSalaryExpense As dtSalaryExpenseDataTable
    
    Private tabledtIncomeTaxExpense As dtIncomeTaxExpenseDataTable
    
    Private tabledtSSFExpense As dtSSFExpenseDataTable
    
    Private tabledtDayBookSalaryPayments As dtDayBookSalaryPaymentsDataTable
    
    Private tabledtDayBookEmployeeLoan As dtDayBookEmployeeLoanDataTable
    
    Private tabledtDayBookEmployeeLoanRePayment As dtDayBookEmployeeLoanRePaymentDataTable
    
    Private tabledtDayBookShippinglineRefund As dtDayBookShippinglineRefundDataTable
    
    Private tabledtDayBookShippingAgentRefund As dtDayBookShippingAgentRefundDataTable
    
    Private tabledtCompanyRefund As dtCompanyRefundDataTable
    
    Private tabledtClientRefund As dtClientRefundDataTable
    
    Private tabledtCompanyRefund1 As dtCompanyRefund1DataTable
    
    Private tabledtDayBookShipperReceipt As dtDayBookShipperReceiptDataTable
    
    Private tabledtDayBookShipperInvoices As dtDayBookShipperInvoicesDataTable
    
    Private tabledtDayBookShipperRefunds As dtDayBookShipperRefundsDataTable
    
    Private tabledtTransportExpenses As dtTransportExpensesDataTable
    
    Private tabledtIncomeStatementExpenses As dtIncomeStatementExpensesDataTable
    
    Private tabledtIncomeStatementWHT As dtIncomeStatementWHTDataTable
    
    Private tabledtExpensesByMonths As dtExpensesByMonthsDataTable
    
    Private tabledtChequeExpenses As dtChequeExpensesDataTable
    
    Private tabledtPettyCashPayments As dtPettyCashPaymentsDataTable
    
    Private tabledtLocalCurrency As dtLocalCurrencyDataTable
    
    Private tabledtTransLiabilities As dtTransLiabilitiesDataTable
    
    Private tabledtClientInvoiceList As dtClientInvoiceListDataTable
    
    Private tabledtReconciliationStatement As dtReconciliationStatementDataTable
    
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
            If (Not (ds.Tables("dtDailySummary")) Is Nothing) Then
                MyBase.Tables.Add(New dtDailySummaryDataTable(ds.Tables("dtDailySummary")))
            End If
            If (Not (ds.Tables("dtDate")) Is Nothing) Then
                MyBase.Tables.Add(New dtDateDataTable(ds.Tables("dtDate")))
            End If
            If (Not (ds.Tables("dtCustomerAccDetails")) Is Nothing) Then
                MyBase.Tables.Add(New dtCustomerAccDetailsDataTable(ds.Tables("dtCustomerAccDetails")))
            End If
            If (Not (ds.Tables("dtDayBookPettyCashPayments")) Is Nothing) Then
                MyBase.Tables.Add(New dtDayBookPettyCashPaymentsDataTable(ds.Tables("dtDayBookPettyCashPayments")))
            End If
            If (Not (ds.Tables("dtDayBookCustReceipt")) Is Nothing) Then
                MyBase.Tables.Add(New dtDayBookCustReceiptDataTable(ds.Tables("dtDayBookCustReceipt")))
            End If
            If (Not (ds.Tables("dtDayBookExpensesShippingLine")) Is Nothing) Then
                MyBase.Tables.Add(New dtDayBookExpensesShippingLineDataTable(ds.Tables("dtDayBookExpensesShippingLine")))
            End If
            If (Not (ds.Tables("dtDayBookCustDeposits")) Is Nothing) Then
                MyBase.Tables.Add(New dtDayBookCustDepositsDataTable(ds.Tables("dtDayBookCustDeposits")))
            End If
            If (Not (ds.Tables("dtDayBookInvoices")) Is Nothing) Then
                MyBase.Tables.Add(New dtDayBookInvoicesDataTable(ds.Tables("dtDayBookInvoices")))
            End If
            If (Not (ds.Tables("dtDayBookRefundPayments")) Is Nothing) Then
                MyBase.Tables.Add(New dtDayBookRefundPaymentsDataTable(ds.Tables("dtDayBookRefundPayments")))
            End If
            If (Not (ds.Tables("dtDayBookPettyCashTransactions")) Is Nothing) Then
                MyBase.Tables.Add(New dtDayBookPettyCashTransactionsDataTable(ds.Tables("dtDayBookPettyCashTransactions")))
            End If
            If (Not (ds.Tables("dtDayBookExpensesShippingAgent")) Is Nothing) Then
                MyBase.Tables.Add(New dtDayBookExpensesShippingAgentDataTable(ds.Tables("dtDayBookExpensesShippingAgent")))
            End If
            If (Not (ds.Tables("dtDriverAccDetails")) Is Nothing) Then
                MyBase.Tables.Add(New dtDriverAccDetailsDataTable(ds.Tables("dtDriverAccDetails")))
            End If
            If (Not (ds.Tables("dtCashAccount")) Is Nothing) Then
                MyBase.Tables.Add(New dtCashAccountDataTable(ds.Tables("dtCashAccount")))
            End If
            If (Not (ds.Tables("dtCashAccountBF")) Is Nothing) Then
                MyBase.Tables.Add(New dtCashAccountBFDataTable(ds.Tables("dtCashAccountBF")))
            End If
            If (Not (ds.Tables("dtBankAccount")) Is Nothing) Then
                MyBase.Tables.Add(New dtBankAccountDataTable(ds.Tables("dtBankAccount")))
            End If
            If (Not (ds.Tables("dtBankName")) Is Nothing) Then
                MyBase.Tables.Add(New dtBankNameDataTable(ds.Tables("dtBankName")))
            End If
            If (Not (ds.Tables("dtApproveSummary")) Is Nothing) Then
                MyBase.Tables.Add(New dtApproveSummaryDataTable(ds.Tables("dtApproveSummary")))
            End If
            If (Not (ds.Tables("dtDayBookCustDiscount")) Is Nothing) Then
                MyBase.Tables.Add(New dtDayBookCustDiscountDataTable(ds.Tables("dtDayBookCustDiscount")))
            End If
            If (Not (ds.Tables("dtDiscount")) Is Nothing) Then
                MyBase.Tables.Add(New dtDiscountDataTable(ds.Tables("dtDiscount")))
            End If
            If (Not (ds.Tables("dtIncomeStatementBills")) Is Nothing) Then
                MyBase.Tables.Add(New dtIncomeStatementBillsDataTable(ds.Tables("dtIncomeStatementBills")))
            End If
            If (Not (ds.Tables("dtIncomeStatementPettyCash")) Is Nothing) Then
                MyBase.Tables.Add(New dtIncomeStatementPettyCashDataTable(ds.Tables("dtIncomeStatementPettyCash")))
            End If
            If (Not (ds.Tables("dtIncomeStatementMasterExp")) Is Nothing) Then
                MyBase.Tables.Add(New dtIncomeStatementMasterExpDataTable(ds.Tables("dtIncomeStatementMasterExp")))
            End If
            If (Not (ds.Tables("dtIncomeStatementServiceCharges")) Is Nothing) Then
                MyBase.Tables.Add(New dtIncomeStatementServiceChargesDataTable(ds.Tables("dtIncomeStatementServiceCharges")))
            End If
            If (Not (ds.Tables("dtIncomeStatementShipCharges")) Is Nothing) Then
                MyBase.Tables.Add(New dtIncomeStatementShipChargesDataTable(ds.Tables("dtIncomeStatementShipCharges")))
            End If
            If (Not (ds.Tables("dtDayBookBillsPayable")) Is Nothing) Then
                MyBase.Tables.Add(New dtDayBookBillsPayableDataTable(ds.Tables("dtDayBookBillsPayable")))
            End If
            If (Not (ds.Tables("dtDayBookBillsPaid")) Is Nothing) Then
                MyBase.Tables.Add(New dtDayBookBillsPaidDataTable(ds.Tables("dtDayBookBillsPaid")))
            End If
            If (Not (ds.Tables("dtInterestIncome")) Is Nothing) Then
                MyBase.Tables.Add(New dtInterestIncomeDataTable(ds.Tables("dtInterestIncome")))
            End If
            If (Not (ds.Tables("dtBankCharges")) Is Nothing) Then
                MyBase.Tables.Add(New dtBankChargesDataTable(ds.Tables("dtBankCharges")))
            End If
            If (Not (ds.Tables("dtSalaryExpense")) Is Nothing) Then
                MyBase.Tables.Add(New dtSalaryExpenseDataTable(ds.Tables("dtSalaryExpense")))
            End If
            If (Not (ds.Tables("dtIncomeTaxExpense")) Is Nothing) Then
                MyBase.Tables.Add(New dtIncomeTaxExpenseDataTable(ds.Tables("dtIncomeTaxExpense")))
            End If
            If (Not (ds.Tables("dtSSFExpense")) Is Nothing) Then
                MyBase.Tables.Add(New dtSSFExpenseDataTable(ds.Tables("dtSSFExpense")))
            End If
            If (Not (ds.Tables("dtDayBookSalaryPayments")) Is Nothing) Then
                MyBase.Tables.Add(New dtDayBookSalaryPaymentsDataTable(ds.Tables("dtDayBookSalaryPayments")))
            End If
            If (Not (ds.Tables("dtDayBookEmployeeLoan")) Is Nothing) Then
                MyBase.Tables.Add(New dtDayBookEmployeeLoanDataTable(ds.Tables("dtDayBookEmployeeLoan")))
            End If
            If (Not (ds.Tables("dtDayBookEmployeeLoanRePayment")) Is Nothing) Then
                MyBase.Tables.Add(New dtDayBookEmployeeLoanRePaymentDataTable(ds.Tables("dtDayBookEmployeeLoanRePayment")))
            End If
            If (Not (ds.Tables("dtDayBookShippinglineRefund")) Is Nothing) Then
                MyBase.Tables.Add(New dtDayBookShippinglineRefundDataTable(ds.Tables("dtDayBookShippinglineRefund")))
            End If
            If (Not (ds.Tables("dtDayBookShippingAgentRefund")) Is Nothing) Then
                MyBase.Tables.Add(New dtDayBookShippingAgentRefundDataTable(ds.Tables("dtDayBookShippingAgentRefund")))
            End If
            If (Not (ds.Tables("dtCompanyRefund")) Is Nothing) Then
                MyBase.Tables.Add(New dtCompanyRefundDataTable(ds.Tables("dtCompanyRefund")))
            End If
            If (Not (ds.Tables("dtClientRefund")) Is Nothing) Then
                MyBase.Tables.Add(New dtClientRefundDataTable(ds.Tables("dtClientRefund")))
            End If
            If (Not (ds.Tables("dtCompanyRefund1")) Is Nothing) Then
                MyBase.Tables.Add(New dtCompanyRefund1DataTable(ds.Tables("dtCompanyRefund1")))
            End If
            If (Not (ds.Tables("dtDayBookShipperReceipt")) Is Nothing) Then
                MyBase.Tables.Add(New dtDayBookShipperReceiptDataTable(ds.Tables("dtDayBookShipperReceipt")))
            End If
            If (Not (ds.Tables("dtDayBookShipperInvoices")) Is Nothing) Then
                MyBase.Tables.Add(New dtDayBookShipperInvoicesDataTable(ds.Tables("dtDayBookShipperInvoices")))
            End If
            If (Not (ds.Tables("dtDayBookShipperRefunds")) Is Nothing) Then
                MyBase.Tables.Add(New dtDayBookShipperRefundsDataTable(ds.Tables("dtDayBookShipperRefunds")))
            End If
            If (Not (ds.Tables("dtTransportExpenses")) Is Nothing) Then
                MyBase.Tables.Add(New dtTransportExpensesDataTable(ds.Tables("dtTransportExpenses")))
            End If
            If (Not (ds.Tables("dtIncomeStatementExpenses")) Is Nothing) Then
                MyBase.Tables.Add(New dtIncomeStatementExpensesDataTable(ds.Tables("dtIncomeStatementExpenses")))
            End If
            If (Not (ds.Tables("dtIncomeStatementWHT")) Is Nothing) Then
                MyBase.Tables.Add(New dtIncomeStatementWHTDataTable(ds.Tables("dtIncomeStatementWHT")))
            End If
            If (Not (ds.Tables("dtExpensesByMonths")) Is Nothing) Then
                MyBase.Tables.Add(New dtExpensesByMonthsDataTable(ds.Tables("dtExpensesByMonths")))
            End If
            If (Not (ds.Tables("dtChequeExpenses")) Is Nothing) Then
                MyBase.Tables.Add(New dtChequeExpensesDataTable(ds.Tables("dtChequeExpenses")))
            End If
            If (Not (ds.Tables("dtPettyCashPayments")) Is Nothing) Then
                MyBase.Tables.Add(New dtPettyCashPaymentsDataTable(ds.Tables("dtPettyCashPayments")))
            End If
            If (Not (ds.Tables("dtLocalCurrency")) Is Nothing) Then
                MyBase.Tables.Add(New dtLocalCurrencyDataTable(ds.Tables("dtLocalCurrency")))
            End If
            If (Not (ds.Tables("dtTransLiabilities")) Is Nothing) Then
                MyBase.Tables.Add(New dtTransLiabilitiesDataTable(ds.Tables("dtTransLiabilities")))
            End If
            If (Not (ds.Tables("dtClientInvoiceList")) Is Nothing) Then
                MyBase.Tables.Add(New dtClientInvoiceListDataTable(ds.Tables("dtClientInvoiceList")))
            End If
            If (Not (ds.Tables("dtReconciliationStatement")) Is Nothing) Then
                MyBase.Tables.Add(New dtReconciliationStatementDataTable(ds.Tables("dtReconciliationStatement")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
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
    Public ReadOnly Property dtDailySummary() As dtDailySummaryDataTable
        Get
            Return Me.tabledtDailySummary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDate() As dtDateDataTable
        Get
            Return Me.tabledtDate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtCustomerAccDetails() As dtCustomerAccDetailsDataTable
        Get
            Return Me.tabledtCustomerAccDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDayBookPettyCashPayments() As dtDayBookPettyCashPaymentsDataTable
        Get
            Return Me.tabledtDayBookPettyCashPayments
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDayBookCustReceipt() As dtDayBookCustReceiptDataTable
        Get
            Return Me.tabledtDayBookCustReceipt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDayBookExpensesShippingLine() As dtDayBookExpensesShippingLineDataTable
        Get
            Return Me.tabledtDayBookExpensesShippingLine
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDayBookCustDeposits() As dtDayBookCustDepositsDataTable
        Get
            Return Me.tabledtDayBookCustDeposits
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDayBookInvoices() As dtDayBookInvoicesDataTable
        Get
            Return Me.tabledtDayBookInvoices
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDayBookRefundPayments() As dtDayBookRefundPaymentsDataTable
        Get
            Return Me.tabledtDayBookRefundPayments
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDayBookPettyCashTransactions() As dtDayBookPettyCashTransactionsDataTable
        Get
            Return Me.tabledtDayBookPettyCashTransactions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDayBookExpensesShippingAgent() As dtDayBookExpensesShippingAgentDataTable
        Get
            Return Me.tabledtDayBookExpensesShippingAgent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDriverAccDetails() As dtDriverAccDetailsDataTable
        Get
            Return Me.tabledtDriverAccDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtCashAccount() As dtCashAccountDataTable
        Get
            Return Me.tabledtCashAccount
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtCashAccountBF() As dtCashAccountBFDataTable
        Get
            Return Me.tabledtCashAccountBF
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBankAccount() As dtBankAccountDataTable
        Get
            Return Me.tabledtBankAccount
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBankName() As dtBankNameDataTable
        Get
            Return Me.tabledtBankName
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtApproveSummary() As dtApproveSummaryDataTable
        Get
            Return Me.tabledtApproveSummary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDayBookCustDiscount() As dtDayBookCustDiscountDataTable
        Get
            Return Me.tabledtDayBookCustDiscount
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDiscount() As dtDiscountDataTable
        Get
            Return Me.tabledtDiscount
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtIncomeStatementBills() As dtIncomeStatementBillsDataTable
        Get
            Return Me.tabledtIncomeStatementBills
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtIncomeStatementPettyCash() As dtIncomeStatementPettyCashDataTable
        Get
            Return Me.tabledtIncomeStatementPettyCash
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtIncomeStatementMasterExp() As dtIncomeStatementMasterExpDataTable
        Get
            Return Me.tabledtIncomeStatementMasterExp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtIncomeStatementServiceCharges() As dtIncomeStatementServiceChargesDataTable
        Get
            Return Me.tabledtIncomeStatementServiceCharges
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtIncomeStatementShipCharges() As dtIncomeStatementShipChargesDataTable
        Get
            Return Me.tabledtIncomeStatementShipCharges
        End Get
    End Property
    
End Class
