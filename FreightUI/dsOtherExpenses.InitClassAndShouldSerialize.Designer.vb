Partial Public Class dsOtherExpenses
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabledtOtherExpenses = CType(MyBase.Tables("dtOtherExpenses"),dtOtherExpensesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtOtherExpenses) Is Nothing) Then
                Me.tabledtOtherExpenses.InitVars
            End If
        End If
        Me.tabledtCompanyDetails = CType(MyBase.Tables("dtCompanyDetails"),dtCompanyDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCompanyDetails) Is Nothing) Then
                Me.tabledtCompanyDetails.InitVars
            End If
        End If
        Me.tabledtDates = CType(MyBase.Tables("dtDates"),dtDatesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDates) Is Nothing) Then
                Me.tabledtDates.InitVars
            End If
        End If
        Me.tabledtManageExpenses = CType(MyBase.Tables("dtManageExpenses"),dtManageExpensesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtManageExpenses) Is Nothing) Then
                Me.tabledtManageExpenses.InitVars
            End If
        End If
        Me.tabledtTaxable = CType(MyBase.Tables("dtTaxable"),dtTaxableDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTaxable) Is Nothing) Then
                Me.tabledtTaxable.InitVars
            End If
        End If
        Me.tabledtTaxes = CType(MyBase.Tables("dtTaxes"),dtTaxesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTaxes) Is Nothing) Then
                Me.tabledtTaxes.InitVars
            End If
        End If
        Me.tabledtIncome = CType(MyBase.Tables("dtIncome"),dtIncomeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtIncome) Is Nothing) Then
                Me.tabledtIncome.InitVars
            End If
        End If
        Me.tabledtEstimate = CType(MyBase.Tables("dtEstimate"),dtEstimateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtEstimate) Is Nothing) Then
                Me.tabledtEstimate.InitVars
            End If
        End If
        Me.tabledtBillofLading = CType(MyBase.Tables("dtBillofLading"),dtBillofLadingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBillofLading) Is Nothing) Then
                Me.tabledtBillofLading.InitVars
            End If
        End If
        Me.tabledthouseBOL = CType(MyBase.Tables("dthouseBOL"),dthouseBOLDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledthouseBOL) Is Nothing) Then
                Me.tabledthouseBOL.InitVars
            End If
        End If
        Me.tabledtFreightPayableAt = CType(MyBase.Tables("dtFreightPayableAt"),dtFreightPayableAtDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtFreightPayableAt) Is Nothing) Then
                Me.tabledtFreightPayableAt.InitVars
            End If
        End If
        Me.tabledtPettyCashBF = CType(MyBase.Tables("dtPettyCashBF"),dtPettyCashBFDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPettyCashBF) Is Nothing) Then
                Me.tabledtPettyCashBF.InitVars
            End If
        End If
        Me.tabledtCashFloat = CType(MyBase.Tables("dtCashFloat"),dtCashFloatDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCashFloat) Is Nothing) Then
                Me.tabledtCashFloat.InitVars
            End If
        End If
        Me.tableDataTable1 = CType(MyBase.Tables("DataTable1"),DataTable1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTable1) Is Nothing) Then
                Me.tableDataTable1.InitVars
            End If
        End If
        Me.tabledtPettyCashBook = CType(MyBase.Tables("dtPettyCashBook"),dtPettyCashBookDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPettyCashBook) Is Nothing) Then
                Me.tabledtPettyCashBook.InitVars
            End If
        End If
        Me.tabledtDailySummary = CType(MyBase.Tables("dtDailySummary"),dtDailySummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDailySummary) Is Nothing) Then
                Me.tabledtDailySummary.InitVars
            End If
        End If
        Me.tabledtCustomerAccountDetail = CType(MyBase.Tables("dtCustomerAccountDetail"),dtCustomerAccountDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCustomerAccountDetail) Is Nothing) Then
                Me.tabledtCustomerAccountDetail.InitVars
            End If
        End If
        Me.tabledtSundryDebtors = CType(MyBase.Tables("dtSundryDebtors"),dtSundryDebtorsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSundryDebtors) Is Nothing) Then
                Me.tabledtSundryDebtors.InitVars
            End If
        End If
        Me.tabledtImportTally = CType(MyBase.Tables("dtImportTally"),dtImportTallyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtImportTally) Is Nothing) Then
                Me.tabledtImportTally.InitVars
            End If
        End If
        Me.tabledtImportTallyContainer = CType(MyBase.Tables("dtImportTallyContainer"),dtImportTallyContainerDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtImportTallyContainer) Is Nothing) Then
                Me.tabledtImportTallyContainer.InitVars
            End If
        End If
        Me.tabledtPackageRemarks = CType(MyBase.Tables("dtPackageRemarks"),dtPackageRemarksDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPackageRemarks) Is Nothing) Then
                Me.tabledtPackageRemarks.InitVars
            End If
        End If
        Me.tabledtPackagesExport = CType(MyBase.Tables("dtPackagesExport"),dtPackagesExportDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPackagesExport) Is Nothing) Then
                Me.tabledtPackagesExport.InitVars
            End If
        End If
        Me.tabledtIDFs = CType(MyBase.Tables("dtIDFs"),dtIDFsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtIDFs) Is Nothing) Then
                Me.tabledtIDFs.InitVars
            End If
        End If
        Me.tabledtSalaries = CType(MyBase.Tables("dtSalaries"),dtSalariesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSalaries) Is Nothing) Then
                Me.tabledtSalaries.InitVars
            End If
        End If
        Me.tabledtMasterExpensesSA = CType(MyBase.Tables("dtMasterExpensesSA"),dtMasterExpensesSADataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtMasterExpensesSA) Is Nothing) Then
                Me.tabledtMasterExpensesSA.InitVars
            End If
        End If
        Me.tabledtMasterExpensesSL = CType(MyBase.Tables("dtMasterExpensesSL"),dtMasterExpensesSLDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtMasterExpensesSL) Is Nothing) Then
                Me.tabledtMasterExpensesSL.InitVars
            End If
        End If
        Me.tabledtMasterDetails = CType(MyBase.Tables("dtMasterDetails"),dtMasterDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtMasterDetails) Is Nothing) Then
                Me.tabledtMasterDetails.InitVars
            End If
        End If
        Me.tabledtContainerPettyCashExp = CType(MyBase.Tables("dtContainerPettyCashExp"),dtContainerPettyCashExpDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtContainerPettyCashExp) Is Nothing) Then
                Me.tabledtContainerPettyCashExp.InitVars
            End If
        End If
        Me.tabledtAgentLedgerCash = CType(MyBase.Tables("dtAgentLedgerCash"),dtAgentLedgerCashDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtAgentLedgerCash) Is Nothing) Then
                Me.tabledtAgentLedgerCash.InitVars
            End If
        End If
        Me.tabledtAgentLedgerCheque = CType(MyBase.Tables("dtAgentLedgerCheque"),dtAgentLedgerChequeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtAgentLedgerCheque) Is Nothing) Then
                Me.tabledtAgentLedgerCheque.InitVars
            End If
        End If
        Me.tabledtAgentName = CType(MyBase.Tables("dtAgentName"),dtAgentNameDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtAgentName) Is Nothing) Then
                Me.tabledtAgentName.InitVars
            End If
        End If
        Me.tabledtSundryDebtorsShippers = CType(MyBase.Tables("dtSundryDebtorsShippers"),dtSundryDebtorsShippersDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSundryDebtorsShippers) Is Nothing) Then
                Me.tabledtSundryDebtorsShippers.InitVars
            End If
        End If
        Me.tabledtSundryCreditors = CType(MyBase.Tables("dtSundryCreditors"),dtSundryCreditorsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSundryCreditors) Is Nothing) Then
                Me.tabledtSundryCreditors.InitVars
            End If
        End If
        Me.tabledtDailySummaryEmpAcc = CType(MyBase.Tables("dtDailySummaryEmpAcc"),dtDailySummaryEmpAccDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDailySummaryEmpAcc) Is Nothing) Then
                Me.tabledtDailySummaryEmpAcc.InitVars
            End If
        End If
        Me.tabledtSundryCredits = CType(MyBase.Tables("dtSundryCredits"),dtSundryCreditsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSundryCredits) Is Nothing) Then
                Me.tabledtSundryCredits.InitVars
            End If
        End If
        Me.tabledtAgentLedger = CType(MyBase.Tables("dtAgentLedger"),dtAgentLedgerDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtAgentLedger) Is Nothing) Then
                Me.tabledtAgentLedger.InitVars
            End If
        End If
        Me.tabledtShippinglineLedger = CType(MyBase.Tables("dtShippinglineLedger"),dtShippinglineLedgerDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtShippinglineLedger) Is Nothing) Then
                Me.tabledtShippinglineLedger.InitVars
            End If
        End If
        Me.tabledtPlaceofIssue = CType(MyBase.Tables("dtPlaceofIssue"),dtPlaceofIssueDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPlaceofIssue) Is Nothing) Then
                Me.tabledtPlaceofIssue.InitVars
            End If
        End If
        Me.tabledtSundryDebtors1 = CType(MyBase.Tables("dtSundryDebtors1"),dtSundryDebtors1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSundryDebtors1) Is Nothing) Then
                Me.tabledtSundryDebtors1.InitVars
            End If
        End If
        Me.tabledtExpenses = CType(MyBase.Tables("dtExpenses"),dtExpensesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtExpenses) Is Nothing) Then
                Me.tabledtExpenses.InitVars
            End If
        End If
        Me.tabledtPettyCashBook1 = CType(MyBase.Tables("dtPettyCashBook1"),dtPettyCashBook1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPettyCashBook1) Is Nothing) Then
                Me.tabledtPettyCashBook1.InitVars
            End If
        End If
        Me.tabledtPettyCashBook3 = CType(MyBase.Tables("dtPettyCashBook3"),dtPettyCashBook3DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPettyCashBook3) Is Nothing) Then
                Me.tabledtPettyCashBook3.InitVars
            End If
        End If
        Me.tabledtOtherIncome = CType(MyBase.Tables("dtOtherIncome"),dtOtherIncomeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtOtherIncome) Is Nothing) Then
                Me.tabledtOtherIncome.InitVars
            End If
        End If
        Me.tabledtCheques = CType(MyBase.Tables("dtCheques"),dtChequesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCheques) Is Nothing) Then
                Me.tabledtCheques.InitVars
            End If
        End If
        Me.tabledtPettyCashRequest = CType(MyBase.Tables("dtPettyCashRequest"),dtPettyCashRequestDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPettyCashRequest) Is Nothing) Then
                Me.tabledtPettyCashRequest.InitVars
            End If
        End If
        Me.tabledtPettyCashBookSum = CType(MyBase.Tables("dtPettyCashBookSum"),dtPettyCashBookSumDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPettyCashBookSum) Is Nothing) Then
                Me.tabledtPettyCashBookSum.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsOtherExpenses"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsOtherExpenses.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabledtOtherExpenses = New dtOtherExpensesDataTable()
        MyBase.Tables.Add(Me.tabledtOtherExpenses)
        Me.tabledtCompanyDetails = New dtCompanyDetailsDataTable()
        MyBase.Tables.Add(Me.tabledtCompanyDetails)
        Me.tabledtDates = New dtDatesDataTable()
        MyBase.Tables.Add(Me.tabledtDates)
        Me.tabledtManageExpenses = New dtManageExpensesDataTable()
        MyBase.Tables.Add(Me.tabledtManageExpenses)
        Me.tabledtTaxable = New dtTaxableDataTable()
        MyBase.Tables.Add(Me.tabledtTaxable)
        Me.tabledtTaxes = New dtTaxesDataTable()
        MyBase.Tables.Add(Me.tabledtTaxes)
        Me.tabledtIncome = New dtIncomeDataTable()
        MyBase.Tables.Add(Me.tabledtIncome)
        Me.tabledtEstimate = New dtEstimateDataTable()
        MyBase.Tables.Add(Me.tabledtEstimate)
        Me.tabledtBillofLading = New dtBillofLadingDataTable()
        MyBase.Tables.Add(Me.tabledtBillofLading)
        Me.tabledthouseBOL = New dthouseBOLDataTable()
        MyBase.Tables.Add(Me.tabledthouseBOL)
        Me.tabledtFreightPayableAt = New dtFreightPayableAtDataTable()
        MyBase.Tables.Add(Me.tabledtFreightPayableAt)
        Me.tabledtPettyCashBF = New dtPettyCashBFDataTable()
        MyBase.Tables.Add(Me.tabledtPettyCashBF)
        Me.tabledtCashFloat = New dtCashFloatDataTable()
        MyBase.Tables.Add(Me.tabledtCashFloat)
        Me.tableDataTable1 = New DataTable1DataTable()
        MyBase.Tables.Add(Me.tableDataTable1)
        Me.tabledtPettyCashBook = New dtPettyCashBookDataTable()
        MyBase.Tables.Add(Me.tabledtPettyCashBook)
        Me.tabledtDailySummary = New dtDailySummaryDataTable()
        MyBase.Tables.Add(Me.tabledtDailySummary)
        Me.tabledtCustomerAccountDetail = New dtCustomerAccountDetailDataTable()
        MyBase.Tables.Add(Me.tabledtCustomerAccountDetail)
        Me.tabledtSundryDebtors = New dtSundryDebtorsDataTable()
        MyBase.Tables.Add(Me.tabledtSundryDebtors)
        Me.tabledtImportTally = New dtImportTallyDataTable()
        MyBase.Tables.Add(Me.tabledtImportTally)
        Me.tabledtImportTallyContainer = New dtImportTallyContainerDataTable()
        MyBase.Tables.Add(Me.tabledtImportTallyContainer)
        Me.tabledtPackageRemarks = New dtPackageRemarksDataTable()
        MyBase.Tables.Add(Me.tabledtPackageRemarks)
        Me.tabledtPackagesExport = New dtPackagesExportDataTable()
        MyBase.Tables.Add(Me.tabledtPackagesExport)
        Me.tabledtIDFs = New dtIDFsDataTable()
        MyBase.Tables.Add(Me.tabledtIDFs)
        Me.tabledtSalaries = New dtSalariesDataTable()
        MyBase.Tables.Add(Me.tabledtSalaries)
        Me.tabledtMasterExpensesSA = New dtMasterExpensesSADataTable()
        MyBase.Tables.Add(Me.tabledtMasterExpensesSA)
        Me.tabledtMasterExpensesSL = New dtMasterExpensesSLDataTable()
        MyBase.Tables.Add(Me.tabledtMasterExpensesSL)
        Me.tabledtMasterDetails = New dtMasterDetailsDataTable()
        MyBase.Tables.Add(Me.tabledtMasterDetails)
        Me.tabledtContainerPettyCashExp = New dtContainerPettyCashExpDataTable()
        MyBase.Tables.Add(Me.tabledtContainerPettyCashExp)
        Me.tabledtAgentLedgerCash = New dtAgentLedgerCashDataTable()
        MyBase.Tables.Add(Me.tabledtAgentLedgerCash)
        Me.tabledtAgentLedgerCheque = New dtAgentLedgerChequeDataTable()
        MyBase.Tables.Add(Me.tabledtAgentLedgerCheque)
        Me.tabledtAgentName = New dtAgentNameDataTable()
        MyBase.Tables.Add(Me.tabledtAgentName)
        Me.tabledtSundryDebtorsShippers = New dtSundryDebtorsShippersDataTable()
        MyBase.Tables.Add(Me.tabledtSundryDebtorsShippers)
        Me.tabledtSundryCreditors = New dtSundryCreditorsDataTable()
        MyBase.Tables.Add(Me.tabledtSundryCreditors)
        Me.tabledtDailySummaryEmpAcc = New dtDailySummaryEmpAccDataTable()
        MyBase.Tables.Add(Me.tabledtDailySummaryEmpAcc)
        Me.tabledtSundryCredits = New dtSundryCreditsDataTable()
        MyBase.Tables.Add(Me.tabledtSundryCredits)
        Me.tabledtAgentLedger = New dtAgentLedgerDataTable()
        MyBase.Tables.Add(Me.tabledtAgentLedger)
        Me.tabledtShippinglineLedger = New dtShippinglineLedgerDataTable()
        MyBase.Tables.Add(Me.tabledtShippinglineLedger)
        Me.tabledtPlaceofIssue = New dtPlaceofIssueDataTable()
        MyBase.Tables.Add(Me.tabledtPlaceofIssue)
        Me.tabledtSundryDebtors1 = New dtSundryDebtors1DataTable()
        MyBase.Tables.Add(Me.tabledtSundryDebtors1)
        Me.tabledtExpenses = New dtExpensesDataTable()
        MyBase.Tables.Add(Me.tabledtExpenses)
        Me.tabledtPettyCashBook1 = New dtPettyCashBook1DataTable()
        MyBase.Tables.Add(Me.tabledtPettyCashBook1)
        Me.tabledtPettyCashBook3 = New dtPettyCashBook3DataTable()
        MyBase.Tables.Add(Me.tabledtPettyCashBook3)
        Me.tabledtOtherIncome = New dtOtherIncomeDataTable()
        MyBase.Tables.Add(Me.tabledtOtherIncome)
        Me.tabledtCheques = New dtChequesDataTable()
        MyBase.Tables.Add(Me.tabledtCheques)
        Me.tabledtPettyCashRequest = New dtPettyCashRequestDataTable()
        MyBase.Tables.Add(Me.tabledtPettyCashRequest)
        Me.tabledtPettyCashBookSum = New dtPettyCashBookSumDataTable()
        MyBase.Tables.Add(Me.tabledtPettyCashBookSum)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtOtherExpenses() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtCompanyDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtDates() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtManageExpenses() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtTaxable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtTaxes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtIncome() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtEstimate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtBillofLading() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedthouseBOL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtFreightPayableAt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtPettyCashBF() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtCashFloat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeDataTable1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtPettyCashBook() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtDailySummary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtCustomerAccountDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtSundryDebtors() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtImportTally() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtImportTallyContainer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtPackageRemarks() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtPackagesExport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtIDFs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtSalaries() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtMasterExpensesSA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtMasterExpensesSL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtMasterDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtContainerPettyCashExp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtAgentLedgerCash() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtAgentLedgerCheque() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtAgentName() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtSundryDebtorsShippers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtSundryCreditors() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtDailySummaryEmpAcc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtSundryCredits() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtAgentLedger() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtShippinglineLedger() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtPlaceofIssue() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtSundryDebtors1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtExpenses() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtPettyCashBook1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtPettyCashBook3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtOtherIncome() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtCheques() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtPettyCashRequest() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtPettyCashBookSum() As Boolean
        Return false
    End Function
    
End Class
