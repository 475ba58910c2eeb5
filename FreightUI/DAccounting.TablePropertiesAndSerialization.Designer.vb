Partial Public Class DAccounting
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDayBookBillsPayable() As dtDayBookBillsPayableDataTable
        Get
            Return Me.tabledtDayBookBillsPayable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDayBookBillsPaid() As dtDayBookBillsPaidDataTable
        Get
            Return Me.tabledtDayBookBillsPaid
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtInterestIncome() As dtInterestIncomeDataTable
        Get
            Return Me.tabledtInterestIncome
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBankCharges() As dtBankChargesDataTable
        Get
            Return Me.tabledtBankCharges
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSalaryExpense() As dtSalaryExpenseDataTable
        Get
            Return Me.tabledtSalaryExpense
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtIncomeTaxExpense() As dtIncomeTaxExpenseDataTable
        Get
            Return Me.tabledtIncomeTaxExpense
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSSFExpense() As dtSSFExpenseDataTable
        Get
            Return Me.tabledtSSFExpense
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDayBookSalaryPayments() As dtDayBookSalaryPaymentsDataTable
        Get
            Return Me.tabledtDayBookSalaryPayments
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDayBookEmployeeLoan() As dtDayBookEmployeeLoanDataTable
        Get
            Return Me.tabledtDayBookEmployeeLoan
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDayBookEmployeeLoanRePayment() As dtDayBookEmployeeLoanRePaymentDataTable
        Get
            Return Me.tabledtDayBookEmployeeLoanRePayment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDayBookShippinglineRefund() As dtDayBookShippinglineRefundDataTable
        Get
            Return Me.tabledtDayBookShippinglineRefund
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDayBookShippingAgentRefund() As dtDayBookShippingAgentRefundDataTable
        Get
            Return Me.tabledtDayBookShippingAgentRefund
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtCompanyRefund() As dtCompanyRefundDataTable
        Get
            Return Me.tabledtCompanyRefund
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtClientRefund() As dtClientRefundDataTable
        Get
            Return Me.tabledtClientRefund
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtCompanyRefund1() As dtCompanyRefund1DataTable
        Get
            Return Me.tabledtCompanyRefund1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDayBookShipperReceipt() As dtDayBookShipperReceiptDataTable
        Get
            Return Me.tabledtDayBookShipperReceipt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDayBookShipperInvoices() As dtDayBookShipperInvoicesDataTable
        Get
            Return Me.tabledtDayBookShipperInvoices
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDayBookShipperRefunds() As dtDayBookShipperRefundsDataTable
        Get
            Return Me.tabledtDayBookShipperRefunds
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtTransportExpenses() As dtTransportExpensesDataTable
        Get
            Return Me.tabledtTransportExpenses
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtIncomeStatementExpenses() As dtIncomeStatementExpensesDataTable
        Get
            Return Me.tabledtIncomeStatementExpenses
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtIncomeStatementWHT() As dtIncomeStatementWHTDataTable
        Get
            Return Me.tabledtIncomeStatementWHT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtExpensesByMonths() As dtExpensesByMonthsDataTable
        Get
            Return Me.tabledtExpensesByMonths
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtChequeExpenses() As dtChequeExpensesDataTable
        Get
            Return Me.tabledtChequeExpenses
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtPettyCashPayments() As dtPettyCashPaymentsDataTable
        Get
            Return Me.tabledtPettyCashPayments
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtLocalCurrency() As dtLocalCurrencyDataTable
        Get
            Return Me.tabledtLocalCurrency
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtTransLiabilities() As dtTransLiabilitiesDataTable
        Get
            Return Me.tabledtTransLiabilities
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtClientInvoiceList() As dtClientInvoiceListDataTable
        Get
            Return Me.tabledtClientInvoiceList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtReconciliationStatement() As dtReconciliationStatementDataTable
        Get
            Return Me.tabledtReconciliationStatement
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DAccounting = CType(MyBase.Clone,DAccounting)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
