'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsPayRollStuff"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsPayRollStuff
    Inherits Global.System.Data.DataSet
    
    Private tabledtEmployeeDetails As dtEmployeeDetailsDataTable
    
    Private tabledtAllowances As dtAllowancesDataTable
    
    Private tabledtDeduction As dtDeductionDataTable
    
    Private tabledtSalaries As dtSalariesDataTable
    
    Private tabledtSalaryDate As dtSalaryDateDataTable
    
    Private tabledtCompany As dtCompanyDataTable
    
    Private tabledtBankPayments As dtBankPaymentsDataTable
    
    Private tabledtSSF As dtSSFDataTable
    
    Private tabledtIncomeTaxPaid As dtIncomeTaxPaidDataTable
    
    Private tabledtBasicSalary As dtBasicSalaryDataTable
    
    Private tabledtEmployeeBalance As dtEmployeeBalanceDataTable
    
    Private tabledtEmployeeStatementLoans As dtEmployeeStatementLoansDataTable
    
    Private tabledtEmployeeStatementLoansPayments As dtEmployeeStatementLoansPaymentsDataTable
    
    Private tabledtSSFPercent As dtSSFPercentDataTable
    
    Private tabledtSSFPercent1 As dtSSFPercent1DataTable
    
    Private tabledtSSF1 As dtSSF1DataTable
    
    Private tabledtSSFPercent1old As dtSSFPercent1oldDataTable
    
    Private tabledtSSFold As dtSSFoldDataTable
    
    Private tabledtSSF1old As dtSSF1oldDataTable
    
    Private tabledtSSFPercentold As dtSSFPercentoldDataTable
    
    Private tabledtProcessedSalaries As dtProcessedSalariesDataTable
    
    Private tabledtProcessedBankSalaries As dtProcessedBankSalariesDataTable
    
    Private tabledtProcessedBy As dtProcessedByDataTable
    
    Private tabledtBankLetter As dtBankLetterDataTable
    
    Private tabledtBank As dtBankDataTable
    
    Private tabledtAllProcessedSalaries As dtAllProcessedSalariesDataTable
    
    Private tabledtWatermark As dtWatermarkDataTable
    
    Private tabledtOtherrContributions As dtOtherrContributionsDataTable
    
    Private tabledtDates As dtDatesDataTable
    
    Private tabledtPayRollDetails As dtPayRollDetailsDataTable
    
    Private tabledtCurrency As dtCurrencyDataTable
    
    Private tabledtEmployeeTotalLoan As dtEmployeeTotalLoanDataTable
    
    Private tabledtTiers As dtTiersDataTable
    
    Private tabledtAllowanceLetter As dtAllowanceLetterDataTable
    
    Private tabledtBankDetails As dtBankDetailsDataTable
    
    Private tabledtAllowanceStaffList As dtAllowanceStaffListDataTable
    
    Private tabledtGeneralManager As dtGeneralManagerDataTable
    
    Private tabledtFinanceManager As dtFinanceManagerDataTable
    
    Private tabledtLetterDetails As dtLetterDetailsDataTable
    
    Private tabledtSalaryLetter As dtSalaryLetterDataTable
    
    Private tabledtSSFTier2 As dtSSFTier2DataTable
    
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
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("dtEmployeeDetails")) Is Nothing) Then
                MyBase.Tables.Add(New dtEmployeeDetailsDataTable(ds.Tables("dtEmployeeDetails")))
            End If
            If (Not (ds.Tables("dtAllowances")) Is Nothing) Then
                MyBase.Tables.Add(New dtAllowancesDataTable(ds.Tables("dtAllowances")))
            End If
            If (Not (ds.Tables("dtDeduction")) Is Nothing) Then
                MyBase.Tables.Add(New dtDeductionDataTable(ds.Tables("dtDeduction")))
            End If
            If (Not (ds.Tables("dtSalaries")) Is Nothing) Then
                MyBase.Tables.Add(New dtSalariesDataTable(ds.Tables("dtSalaries")))
            End If
            If (Not (ds.Tables("dtSalaryDate")) Is Nothing) Then
                MyBase.Tables.Add(New dtSalaryDateDataTable(ds.Tables("dtSalaryDate")))
            End If
            If (Not (ds.Tables("dtCompany")) Is Nothing) Then
                MyBase.Tables.Add(New dtCompanyDataTable(ds.Tables("dtCompany")))
            End If
            If (Not (ds.Tables("dtBankPayments")) Is Nothing) Then
                MyBase.Tables.Add(New dtBankPaymentsDataTable(ds.Tables("dtBankPayments")))
            End If
            If (Not (ds.Tables("dtSSF")) Is Nothing) Then
                MyBase.Tables.Add(New dtSSFDataTable(ds.Tables("dtSSF")))
            End If
            If (Not (ds.Tables("dtIncomeTaxPaid")) Is Nothing) Then
                MyBase.Tables.Add(New dtIncomeTaxPaidDataTable(ds.Tables("dtIncomeTaxPaid")))
            End If
            If (Not (ds.Tables("dtBasicSalary")) Is Nothing) Then
                MyBase.Tables.Add(New dtBasicSalaryDataTable(ds.Tables("dtBasicSalary")))
            End If
            If (Not (ds.Tables("dtEmployeeBalance")) Is Nothing) Then
                MyBase.Tables.Add(New dtEmployeeBalanceDataTable(ds.Tables("dtEmployeeBalance")))
            End If
            If (Not (ds.Tables("dtEmployeeStatementLoans")) Is Nothing) Then
                MyBase.Tables.Add(New dtEmployeeStatementLoansDataTable(ds.Tables("dtEmployeeStatementLoans")))
            End If
            If (Not (ds.Tables("dtEmployeeStatementLoansPayments")) Is Nothing) Then
                MyBase.Tables.Add(New dtEmployeeStatementLoansPaymentsDataTable(ds.Tables("dtEmployeeStatementLoansPayments")))
            End If
            If (Not (ds.Tables("dtSSFPercent")) Is Nothing) Then
                MyBase.Tables.Add(New dtSSFPercentDataTable(ds.Tables("dtSSFPercent")))
            End If
            If (Not (ds.Tables("dtSSFPercent1")) Is Nothing) Then
                MyBase.Tables.Add(New dtSSFPercent1DataTable(ds.Tables("dtSSFPercent1")))
            End If
            If (Not (ds.Tables("dtSSF1")) Is Nothing) Then
                MyBase.Tables.Add(New dtSSF1DataTable(ds.Tables("dtSSF1")))
            End If
            If (Not (ds.Tables("dtSSFPercent1old")) Is Nothing) Then
                MyBase.Tables.Add(New dtSSFPercent1oldDataTable(ds.Tables("dtSSFPercent1old")))
            End If
            If (Not (ds.Tables("dtSSFold")) Is Nothing) Then
                MyBase.Tables.Add(New dtSSFoldDataTable(ds.Tables("dtSSFold")))
            End If
            If (Not (ds.Tables("dtSSF1old")) Is Nothing) Then
                MyBase.Tables.Add(New dtSSF1oldDataTable(ds.Tables("dtSSF1old")))
            End If
            If (Not (ds.Tables("dtSSFPercentold")) Is Nothing) Then
                MyBase.Tables.Add(New dtSSFPercentoldDataTable(ds.Tables("dtSSFPercentold")))
            End If
            If (Not (ds.Tables("dtProcessedSalaries")) Is Nothing) Then
                MyBase.Tables.Add(New dtProcessedSalariesDataTable(ds.Tables("dtProcessedSalaries")))
            End If
            If (Not (ds.Tables("dtProcessedBankSalaries")) Is Nothing) Then
                MyBase.Tables.Add(New dtProcessedBankSalariesDataTable(ds.Tables("dtProcessedBankSalaries")))
            End If
            If (Not (ds.Tables("dtProcessedBy")) Is Nothing) Then
                MyBase.Tables.Add(New dtProcessedByDataTable(ds.Tables("dtProcessedBy")))
            End If
            If (Not (ds.Tables("dtBankLetter")) Is Nothing) Then
                MyBase.Tables.Add(New dtBankLetterDataTable(ds.Tables("dtBankLetter")))
            End If
            If (Not (ds.Tables("dtBank")) Is Nothing) Then
                MyBase.Tables.Add(New dtBankDataTable(ds.Tables("dtBank")))
            End If
            If (Not (ds.Tables("dtAllProcessedSalaries")) Is Nothing) Then
                MyBase.Tables.Add(New dtAllProcessedSalariesDataTable(ds.Tables("dtAllProcessedSalaries")))
            End If
            If (Not (ds.Tables("dtWatermark")) Is Nothing) Then
                MyBase.Tables.Add(New dtWatermarkDataTable(ds.Tables("dtWatermark")))
            End If
            If (Not (ds.Tables("dtOtherrContributions")) Is Nothing) Then
                MyBase.Tables.Add(New dtOtherrContributionsDataTable(ds.Tables("dtOtherrContributions")))
            End If
            If (Not (ds.Tables("dtDates")) Is Nothing) Then
                MyBase.Tables.Add(New dtDatesDataTable(ds.Tables("dtDates")))
            End If
            If (Not (ds.Tables("dtPayRollDetails")) Is Nothing) Then
                MyBase.Tables.Add(New dtPayRollDetailsDataTable(ds.Tables("dtPayRollDetails")))
            End If
            If (Not (ds.Tables("dtCurrency")) Is Nothing) Then
                MyBase.Tables.Add(New dtCurrencyDataTable(ds.Tables("dtCurrency")))
            End If
            If (Not (ds.Tables("dtEmployeeTotalLoan")) Is Nothing) Then
                MyBase.Tables.Add(New dtEmployeeTotalLoanDataTable(ds.Tables("dtEmployeeTotalLoan")))
            End If
            If (Not (ds.Tables("dtTiers")) Is Nothing) Then
                MyBase.Tables.Add(New dtTiersDataTable(ds.Tables("dtTiers")))
            End If
            If (Not (ds.Tables("dtAllowanceLetter")) Is Nothing) Then
                MyBase.Tables.Add(New dtAllowanceLetterDataTable(ds.Tables("dtAllowanceLetter")))
            End If
            If (Not (ds.Tables("dtBankDetails")) Is Nothing) Then
                MyBase.Tables.Add(New dtBankDetailsDataTable(ds.Tables("dtBankDetails")))
            End If
            If (Not (ds.Tables("dtAllowanceStaffList")) Is Nothing) Then
                MyBase.Tables.Add(New dtAllowanceStaffListDataTable(ds.Tables("dtAllowanceStaffList")))
            End If
            If (Not (ds.Tables("dtGeneralManager")) Is Nothing) Then
                MyBase.Tables.Add(New dtGeneralManagerDataTable(ds.Tables("dtGeneralManager")))
            End If
            If (Not (ds.Tables("dtFinanceManager")) Is Nothing) Then
                MyBase.Tables.Add(New dtFinanceManagerDataTable(ds.Tables("dtFinanceManager")))
            End If
            If (Not (ds.Tables("dtLetterDetails")) Is Nothing) Then
                MyBase.Tables.Add(New dtLetterDetailsDataTable(ds.Tables("dtLetterDetails")))
            End If
            If (Not (ds.Tables("dtSalaryLetter")) Is Nothing) Then
                MyBase.Tables.Add(New dtSalaryLetterDataTable(ds.Tables("dtSalaryLetter")))
            End If
            If (Not (ds.Tables("dtSSFTier2")) Is Nothing) Then
                MyBase.Tables.Add(New dtSSFTier2DataTable(ds.Tables("dtSSFTier2")))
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
    Public ReadOnly Property dtEmployeeDetails() As dtEmployeeDetailsDataTable
        Get
            Return Me.tabledtEmployeeDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtAllowances() As dtAllowancesDataTable
        Get
            Return Me.tabledtAllowances
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDeduction() As dtDeductionDataTable
        Get
            Return Me.tabledtDeduction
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
    Public ReadOnly Property dtSalaryDate() As dtSalaryDateDataTable
        Get
            Return Me.tabledtSalaryDate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtCompany() As dtCompanyDataTable
        Get
            Return Me.tabledtCompany
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBankPayments() As dtBankPaymentsDataTable
        Get
            Return Me.tabledtBankPayments
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSSF() As dtSSFDataTable
        Get
            Return Me.tabledtSSF
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtIncomeTaxPaid() As dtIncomeTaxPaidDataTable
        Get
            Return Me.tabledtIncomeTaxPaid
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBasicSalary() As dtBasicSalaryDataTable
        Get
            Return Me.tabledtBasicSalary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtEmployeeBalance() As dtEmployeeBalanceDataTable
        Get
            Return Me.tabledtEmployeeBalance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtEmployeeStatementLoans() As dtEmployeeStatementLoansDataTable
        Get
            Return Me.tabledtEmployeeStatementLoans
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtEmployeeStatementLoansPayments() As dtEmployeeStatementLoansPaymentsDataTable
        Get
            Return Me.tabledtEmployeeStatementLoansPayments
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSSFPercent() As dtSSFPercentDataTable
        Get
            Return Me.tabledtSSFPercent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSSFPercent1() As dtSSFPercent1DataTable
        Get
            Return Me.tabledtSSFPercent1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSSF1() As dtSSF1DataTable
        Get
            Return Me.tabledtSSF1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSSFPercent1old() As dtSSFPercent1oldDataTable
        Get
            Return Me.tabledtSSFPercent1old
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSSFold() As dtSSFoldDataTable
        Get
            Return Me.tabledtSSFold
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSSF1old() As dtSSF1oldDataTable
        Get
            Return Me.tabledtSSF1old
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSSFPercentold() As dtSSFPercentoldDataTable
        Get
            Return Me.tabledtSSFPercentold
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtProcessedSalaries() As dtProcessedSalariesDataTable
        Get
            Return Me.tabledtProcessedSalaries
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtProcessedBankSalaries() As dtProcessedBankSalariesDataTable
        Get
            Return Me.tabledtProcessedBankSalaries
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtProcessedBy() As dtProcessedByDataTable
        Get
            Return Me.tabledtProcessedBy
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBankLetter() As dtBankLetterDataTable
        Get
            Return Me.tabledtBankLetter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBank() As dtBankDataTable
        Get
            Return Me.tabledtBank
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtAllProcessedSalaries() As dtAllProcessedSalariesDataTable
        Get
            Return Me.tabledtAllProcessedSalaries
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtWatermark() As dtWatermarkDataTable
        Get
            Return Me.tabledtWatermark
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtOtherrContributions() As dtOtherrContributionsDataTable
        Get
            Return Me.tabledtOtherrContributions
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
    Public ReadOnly Property dtPayRollDetails() As dtPayRollDetailsDataTable
        Get
            Return Me.tabledtPayRollDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtCurrency() As dtCurrencyDataTable
        Get
            Return Me.tabledtCurrency
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtEmployeeTotalLoan() As dtEmployeeTotalLoanDataTable
        Get
            Return Me.tabledtEmployeeTotalLoan
        End Get
    End Property
    
End Class
