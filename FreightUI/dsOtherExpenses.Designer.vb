'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsOtherExpenses"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsOtherExpenses
    Inherits Global.System.Data.DataSet
    
    Private tabledtOtherExpenses As dtOtherExpensesDataTable
    
    Private tabledtCompanyDetails As dtCompanyDetailsDataTable
    
    Private tabledtDates As dtDatesDataTable
    
    Private tabledtManageExpenses As dtManageExpensesDataTable
    
    Private tabledtTaxable As dtTaxableDataTable
    
    Private tabledtTaxes As dtTaxesDataTable
    
    Private tabledtIncome As dtIncomeDataTable
    
    Private tabledtEstimate As dtEstimateDataTable
    
    Private tabledtBillofLading As dtBillofLadingDataTable
    
    Private tabledthouseBOL As dthouseBOLDataTable
    
    Private tabledtFreightPayableAt As dtFreightPayableAtDataTable
    
    Private tabledtPettyCashBF As dtPettyCashBFDataTable
    
    Private tabledtCashFloat As dtCashFloatDataTable
    
    Private tableDataTable1 As DataTable1DataTable
    
    Private tabledtPettyCashBook As dtPettyCashBookDataTable
    
    Private tabledtDailySummary As dtDailySummaryDataTable
    
    Private tabledtCustomerAccountDetail As dtCustomerAccountDetailDataTable
    
    Private tabledtSundryDebtors As dtSundryDebtorsDataTable
    
    Private tabledtImportTally As dtImportTallyDataTable
    
    Private tabledtImportTallyContainer As dtImportTallyContainerDataTable
    
    Private tabledtPackageRemarks As dtPackageRemarksDataTable
    
    Private tabledtPackagesExport As dtPackagesExportDataTable
    
    Private tabledtIDFs As dtIDFsDataTable
    
    Private tabledtSalaries As dtSalariesDataTable
    
    Private tabledtMasterExpensesSA As dtMasterExpensesSADataTable
    
    Private tabledtMasterExpensesSL As dtMasterExpensesSLDataTable
    
    Private tabledtMasterDetails As dtMasterDetailsDataTable
    
    Private tabledtContainerPettyCashExp As dtContainerPettyCashExpDataTable
    
    Private tabledtAgentLedgerCash As dtAgentLedgerCashDataTable
    
    Private tabledtAgentLedgerCheque As dtAgentLedgerChequeDataTable
    
    Private tabledtAgentName As dtAgentNameDataTable
    
    Private tabledtSundryDebtorsShippers As dtSundryDebtorsShippersDataTable
    
    Private tabledtSundryCreditors As dtSundryCreditorsDataTable
    
    Private tabledtDailySummaryEmpAcc As dtDailySummaryEmpAccDataTable
    
    Private tabledtSundryCredits As dtSundryCreditsDataTable
    
    Private tabledtAgentLedger As dtAgentLedgerDataTable
    
    Private tabledtShippinglineLedger As dtShippinglineLedgerDataTable
    
    Private tabledtPlaceofIssue As dtPlaceofIssueDataTable
    
    Private tabledtSundryDebtors1 As dtSundryDebtors1DataTable
    
    Private tabledtExpenses As dtExpensesDataTable
    
    Private tabledtPettyCashBook1 As dtPettyCashBook1DataTable
    
    Private tabledtPettyCashBook3 As dtPettyCashBook3DataTable
    
    Private tabledtOtherIncome As dtOtherIncomeDataTable
    
    Private tabledtCheques As dtChequesDataTable
    
    Private tabledtPettyCashRequest As dtPettyCashRequestDataTable
    
    Private tabledtPettyCashBookSum As dtPettyCashBookSumDataTable
    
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
            If (Not (ds.Tables("dtOtherExpenses")) Is Nothing) Then
                MyBase.Tables.Add(New dtOtherExpensesDataTable(ds.Tables("dtOtherExpenses")))
            End If
            If (Not (ds.Tables("dtCompanyDetails")) Is Nothing) Then
                MyBase.Tables.Add(New dtCompanyDetailsDataTable(ds.Tables("dtCompanyDetails")))
            End If
            If (Not (ds.Tables("dtDates")) Is Nothing) Then
                MyBase.Tables.Add(New dtDatesDataTable(ds.Tables("dtDates")))
            End If
            If (Not (ds.Tables("dtManageExpenses")) Is Nothing) Then
                MyBase.Tables.Add(New dtManageExpensesDataTable(ds.Tables("dtManageExpenses")))
            End If
            If (Not (ds.Tables("dtTaxable")) Is Nothing) Then
                MyBase.Tables.Add(New dtTaxableDataTable(ds.Tables("dtTaxable")))
            End If
            If (Not (ds.Tables("dtTaxes")) Is Nothing) Then
                MyBase.Tables.Add(New dtTaxesDataTable(ds.Tables("dtTaxes")))
            End If
            If (Not (ds.Tables("dtIncome")) Is Nothing) Then
                MyBase.Tables.Add(New dtIncomeDataTable(ds.Tables("dtIncome")))
            End If
            If (Not (ds.Tables("dtEstimate")) Is Nothing) Then
                MyBase.Tables.Add(New dtEstimateDataTable(ds.Tables("dtEstimate")))
            End If
            If (Not (ds.Tables("dtBillofLading")) Is Nothing) Then
                MyBase.Tables.Add(New dtBillofLadingDataTable(ds.Tables("dtBillofLading")))
            End If
            If (Not (ds.Tables("dthouseBOL")) Is Nothing) Then
                MyBase.Tables.Add(New dthouseBOLDataTable(ds.Tables("dthouseBOL")))
            End If
            If (Not (ds.Tables("dtFreightPayableAt")) Is Nothing) Then
                MyBase.Tables.Add(New dtFreightPayableAtDataTable(ds.Tables("dtFreightPayableAt")))
            End If
            If (Not (ds.Tables("dtPettyCashBF")) Is Nothing) Then
                MyBase.Tables.Add(New dtPettyCashBFDataTable(ds.Tables("dtPettyCashBF")))
            End If
            If (Not (ds.Tables("dtCashFloat")) Is Nothing) Then
                MyBase.Tables.Add(New dtCashFloatDataTable(ds.Tables("dtCashFloat")))
            End If
            If (Not (ds.Tables("DataTable1")) Is Nothing) Then
                MyBase.Tables.Add(New DataTable1DataTable(ds.Tables("DataTable1")))
            End If
            If (Not (ds.Tables("dtPettyCashBook")) Is Nothing) Then
                MyBase.Tables.Add(New dtPettyCashBookDataTable(ds.Tables("dtPettyCashBook")))
            End If
            If (Not (ds.Tables("dtDailySummary")) Is Nothing) Then
                MyBase.Tables.Add(New dtDailySummaryDataTable(ds.Tables("dtDailySummary")))
            End If
            If (Not (ds.Tables("dtCustomerAccountDetail")) Is Nothing) Then
                MyBase.Tables.Add(New dtCustomerAccountDetailDataTable(ds.Tables("dtCustomerAccountDetail")))
            End If
            If (Not (ds.Tables("dtSundryDebtors")) Is Nothing) Then
                MyBase.Tables.Add(New dtSundryDebtorsDataTable(ds.Tables("dtSundryDebtors")))
            End If
            If (Not (ds.Tables("dtImportTally")) Is Nothing) Then
                MyBase.Tables.Add(New dtImportTallyDataTable(ds.Tables("dtImportTally")))
            End If
            If (Not (ds.Tables("dtImportTallyContainer")) Is Nothing) Then
                MyBase.Tables.Add(New dtImportTallyContainerDataTable(ds.Tables("dtImportTallyContainer")))
            End If
            If (Not (ds.Tables("dtPackageRemarks")) Is Nothing) Then
                MyBase.Tables.Add(New dtPackageRemarksDataTable(ds.Tables("dtPackageRemarks")))
            End If
            If (Not (ds.Tables("dtPackagesExport")) Is Nothing) Then
                MyBase.Tables.Add(New dtPackagesExportDataTable(ds.Tables("dtPackagesExport")))
            End If
            If (Not (ds.Tables("dtIDFs")) Is Nothing) Then
                MyBase.Tables.Add(New dtIDFsDataTable(ds.Tables("dtIDFs")))
            End If
            If (Not (ds.Tables("dtSalaries")) Is Nothing) Then
                MyBase.Tables.Add(New dtSalariesDataTable(ds.Tables("dtSalaries")))
            End If
            If (Not (ds.Tables("dtMasterExpensesSA")) Is Nothing) Then
                MyBase.Tables.Add(New dtMasterExpensesSADataTable(ds.Tables("dtMasterExpensesSA")))
            End If
            If (Not (ds.Tables("dtMasterExpensesSL")) Is Nothing) Then
                MyBase.Tables.Add(New dtMasterExpensesSLDataTable(ds.Tables("dtMasterExpensesSL")))
            End If
            If (Not (ds.Tables("dtMasterDetails")) Is Nothing) Then
                MyBase.Tables.Add(New dtMasterDetailsDataTable(ds.Tables("dtMasterDetails")))
            End If
            If (Not (ds.Tables("dtContainerPettyCashExp")) Is Nothing) Then
                MyBase.Tables.Add(New dtContainerPettyCashExpDataTable(ds.Tables("dtContainerPettyCashExp")))
            End If
            If (Not (ds.Tables("dtAgentLedgerCash")) Is Nothing) Then
                MyBase.Tables.Add(New dtAgentLedgerCashDataTable(ds.Tables("dtAgentLedgerCash")))
            End If
            If (Not (ds.Tables("dtAgentLedgerCheque")) Is Nothing) Then
                MyBase.Tables.Add(New dtAgentLedgerChequeDataTable(ds.Tables("dtAgentLedgerCheque")))
            End If
            If (Not (ds.Tables("dtAgentName")) Is Nothing) Then
                MyBase.Tables.Add(New dtAgentNameDataTable(ds.Tables("dtAgentName")))
            End If
            If (Not (ds.Tables("dtSundryDebtorsShippers")) Is Nothing) Then
                MyBase.Tables.Add(New dtSundryDebtorsShippersDataTable(ds.Tables("dtSundryDebtorsShippers")))
            End If
            If (Not (ds.Tables("dtSundryCreditors")) Is Nothing) Then
                MyBase.Tables.Add(New dtSundryCreditorsDataTable(ds.Tables("dtSundryCreditors")))
            End If
            If (Not (ds.Tables("dtDailySummaryEmpAcc")) Is Nothing) Then
                MyBase.Tables.Add(New dtDailySummaryEmpAccDataTable(ds.Tables("dtDailySummaryEmpAcc")))
            End If
            If (Not (ds.Tables("dtSundryCredits")) Is Nothing) Then
                MyBase.Tables.Add(New dtSundryCreditsDataTable(ds.Tables("dtSundryCredits")))
            End If
            If (Not (ds.Tables("dtAgentLedger")) Is Nothing) Then
                MyBase.Tables.Add(New dtAgentLedgerDataTable(ds.Tables("dtAgentLedger")))
            End If
            If (Not (ds.Tables("dtShippinglineLedger")) Is Nothing) Then
                MyBase.Tables.Add(New dtShippinglineLedgerDataTable(ds.Tables("dtShippinglineLedger")))
            End If
            If (Not (ds.Tables("dtPlaceofIssue")) Is Nothing) Then
                MyBase.Tables.Add(New dtPlaceofIssueDataTable(ds.Tables("dtPlaceofIssue")))
            End If
            If (Not (ds.Tables("dtSundryDebtors1")) Is Nothing) Then
                MyBase.Tables.Add(New dtSundryDebtors1DataTable(ds.Tables("dtSundryDebtors1")))
            End If
            If (Not (ds.Tables("dtExpenses")) Is Nothing) Then
                MyBase.Tables.Add(New dtExpensesDataTable(ds.Tables("dtExpenses")))
            End If
            If (Not (ds.Tables("dtPettyCashBook1")) Is Nothing) Then
                MyBase.Tables.Add(New dtPettyCashBook1DataTable(ds.Tables("dtPettyCashBook1")))
            End If
            If (Not (ds.Tables("dtPettyCashBook3")) Is Nothing) Then
                MyBase.Tables.Add(New dtPettyCashBook3DataTable(ds.Tables("dtPettyCashBook3")))
            End If
            If (Not (ds.Tables("dtOtherIncome")) Is Nothing) Then
                MyBase.Tables.Add(New dtOtherIncomeDataTable(ds.Tables("dtOtherIncome")))
            End If
            If (Not (ds.Tables("dtCheques")) Is Nothing) Then
                MyBase.Tables.Add(New dtChequesDataTable(ds.Tables("dtCheques")))
            End If
            If (Not (ds.Tables("dtPettyCashRequest")) Is Nothing) Then
                MyBase.Tables.Add(New dtPettyCashRequestDataTable(ds.Tables("dtPettyCashRequest")))
            End If
            If (Not (ds.Tables("dtPettyCashBookSum")) Is Nothing) Then
                MyBase.Tables.Add(New dtPettyCashBookSumDataTable(ds.Tables("dtPettyCashBookSum")))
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
    Public ReadOnly Property dtOtherExpenses() As dtOtherExpensesDataTable
        Get
            Return Me.tabledtOtherExpenses
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtCompanyDetails() As dtCompanyDetailsDataTable
        Get
            Return Me.tabledtCompanyDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDates() As dtDatesDataTable
        Get
            Return Me.tabledtDates
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtManageExpenses() As dtManageExpensesDataTable
        Get
            Return Me.tabledtManageExpenses
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtTaxable() As dtTaxableDataTable
        Get
            Return Me.tabledtTaxable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtTaxes() As dtTaxesDataTable
        Get
            Return Me.tabledtTaxes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtIncome() As dtIncomeDataTable
        Get
            Return Me.tabledtIncome
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtEstimate() As dtEstimateDataTable
        Get
            Return Me.tabledtEstimate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBillofLading() As dtBillofLadingDataTable
        Get
            Return Me.tabledtBillofLading
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dthouseBOL() As dthouseBOLDataTable
        Get
            Return Me.tabledthouseBOL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtFreightPayableAt() As dtFreightPayableAtDataTable
        Get
            Return Me.tabledtFreightPayableAt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtPettyCashBF() As dtPettyCashBFDataTable
        Get
            Return Me.tabledtPettyCashBF
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtCashFloat() As dtCashFloatDataTable
        Get
            Return Me.tabledtCashFloat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataTable1() As DataTable1DataTable
        Get
            Return Me.tableDataTable1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtPettyCashBook() As dtPettyCashBookDataTable
        Get
            Return Me.tabledtPettyCashBook
        End Get
    End Property
    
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
    Public ReadOnly Property dtCustomerAccountDetail() As dtCustomerAccountDetailDataTable
        Get
            Return Me.tabledtCustomerAccountDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSundryDebtors() As dtSundryDebtorsDataTable
        Get
            Return Me.tabledtSundryDebtors
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtImportTally() As dtImportTallyDataTable
        Get
            Return Me.tabledtImportTally
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtImportTallyContainer() As dtImportTallyContainerDataTable
        Get
            Return Me.tabledtImportTallyContainer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtPackageRemarks() As dtPackageRemarksDataTable
        Get
            Return Me.tabledtPackageRemarks
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtPackagesExport() As dtPackagesExportDataTable
        Get
            Return Me.tabledtPackagesExport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtIDFs() As dtIDFsDataTable
        Get
            Return Me.tabledtIDFs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSalaries() As dtSalariesDataTable
        Get
            Return Me.tabledtSalaries
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtMasterExpensesSA() As dtMasterExpensesSADataTable
        Get
            Return Me.tabledtMasterExpensesSA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtMasterExpensesSL() As dtMasterExpensesSLDataTable
        Get
            Return Me.tabledtMasterExpensesSL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtMasterDetails() As dtMasterDetailsDataTable
        Get
            Return Me.tabledtMasterDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtContainerPettyCashExp() As dtContainerPettyCashExpDataTable
        Get
            Return Me.tabledtContainerPettyCashExp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtAgentLedgerCash() As dtAgentLedgerCashDataTable
        Get
            Return Me.tabledtAgentLedgerCash
        End Get
    End Property
    
End Class
