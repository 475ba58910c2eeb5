' Row-change delegates of DAccounting for the tables after dtClientInvoiceList.
Partial Public Class DAccounting
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtClientRefundRowChangeEventHandler(ByVal sender As Object, ByVal e As dtClientRefundRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtCompanyRefundRowChangeEventHandler(ByVal sender As Object, ByVal e As dtCompanyRefundRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtCompanyRefund1RowChangeEventHandler(ByVal sender As Object, ByVal e As dtCompanyRefund1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtCustomerAccDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As dtCustomerAccDetailsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtDailySummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDailySummaryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtDateRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtDayBookBillsPaidRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDayBookBillsPaidRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtDayBookBillsPayableRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDayBookBillsPayableRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtDayBookCustDepositsRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDayBookCustDepositsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtDayBookCustDiscountRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDayBookCustDiscountRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtDayBookCustReceiptRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDayBookCustReceiptRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtDayBookEmployeeLoanRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDayBookEmployeeLoanRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtDayBookEmployeeLoanRePaymentRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDayBookEmployeeLoanRePaymentRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtDayBookExpensesShippingAgentRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDayBookExpensesShippingAgentRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtDayBookExpensesShippingLineRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDayBookExpensesShippingLineRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtDayBookInvoicesRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDayBookInvoicesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtDayBookPettyCashPaymentsRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDayBookPettyCashPaymentsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtDayBookPettyCashTransactionsRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDayBookPettyCashTransactionsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtDayBookRefundPaymentsRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDayBookRefundPaymentsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtDayBookSalaryPaymentsRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDayBookSalaryPaymentsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtDayBookShipperInvoicesRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDayBookShipperInvoicesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtDayBookShipperReceiptRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDayBookShipperReceiptRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtDayBookShipperRefundsRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDayBookShipperRefundsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtDayBookShippingAgentRefundRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDayBookShippingAgentRefundRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtDayBookShippinglineRefundRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDayBookShippinglineRefundRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtDiscountRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDiscountRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtDriverAccDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As dtDriverAccDetailsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtExpensesByMonthsRowChangeEventHandler(ByVal sender As Object, ByVal e As dtExpensesByMonthsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtIncomeStatementBillsRowChangeEventHandler(ByVal sender As Object, ByVal e As dtIncomeStatementBillsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtIncomeStatementExpensesRowChangeEventHandler(ByVal sender As Object, ByVal e As dtIncomeStatementExpensesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtIncomeStatementMasterExpRowChangeEventHandler(ByVal sender As Object, ByVal e As dtIncomeStatementMasterExpRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtIncomeStatementPettyCashRowChangeEventHandler(ByVal sender As Object, ByVal e As dtIncomeStatementPettyCashRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtIncomeStatementServiceChargesRowChangeEventHandler(ByVal sender As Object, ByVal e As dtIncomeStatementServiceChargesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtIncomeStatementShipChargesRowChangeEventHandler(ByVal sender As Object, ByVal e As dtIncomeStatementShipChargesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtIncomeStatementWHTRowChangeEventHandler(ByVal sender As Object, ByVal e As dtIncomeStatementWHTRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtIncomeTaxExpenseRowChangeEventHandler(ByVal sender As Object, ByVal e As dtIncomeTaxExpenseRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtInterestIncomeRowChangeEventHandler(ByVal sender As Object, ByVal e As dtInterestIncomeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtLocalCurrencyRowChangeEventHandler(ByVal sender As Object, ByVal e As dtLocalCurrencyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtPettyCashPaymentsRowChangeEventHandler(ByVal sender As Object, ByVal e As dtPettyCashPaymentsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtReconciliationStatementRowChangeEventHandler(ByVal sender As Object, ByVal e As dtReconciliationStatementRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtSalaryExpenseRowChangeEventHandler(ByVal sender As Object, ByVal e As dtSalaryExpenseRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtSSFExpenseRowChangeEventHandler(ByVal sender As Object, ByVal e As dtSSFExpenseRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtTransLiabilitiesRowChangeEventHandler(ByVal sender As Object, ByVal e As dtTransLiabilitiesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtTransportExpensesRowChangeEventHandler(ByVal sender As Object, ByVal e As dtTransportExpensesRowChangeEvent)
End Class
