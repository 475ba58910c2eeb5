Option Strict Off
Option Explicit On

Partial Public Class dsPayRollStuff
    Inherits Global.System.Data.DataSet

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property dtTiers() As dtTiersDataTable
        Get
            Return Me.tabledtTiers
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property dtAllowanceLetter() As dtAllowanceLetterDataTable
        Get
            Return Me.tabledtAllowanceLetter
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property dtBankDetails() As dtBankDetailsDataTable
        Get
            Return Me.tabledtBankDetails
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property dtAllowanceStaffList() As dtAllowanceStaffListDataTable
        Get
            Return Me.tabledtAllowanceStaffList
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property dtGeneralManager() As dtGeneralManagerDataTable
        Get
            Return Me.tabledtGeneralManager
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property dtFinanceManager() As dtFinanceManagerDataTable
        Get
            Return Me.tabledtFinanceManager
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property dtLetterDetails() As dtLetterDetailsDataTable
        Get
            Return Me.tabledtLetterDetails
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property dtSalaryLetter() As dtSalaryLetterDataTable
        Get
            Return Me.tabledtSalaryLetter
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property dtSSFTier2() As dtSSFTier2DataTable
        Get
            Return Me.tabledtSSFTier2
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsPayRollStuff = CType(MyBase.Clone, dsPayRollStuff)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabledtEmployeeDetails = CType(MyBase.Tables("dtEmployeeDetails"), dtEmployeeDetailsDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtEmployeeDetails) Is Nothing) Then
                Me.tabledtEmployeeDetails.InitVars()
            End If
        End If
        Me.tabledtAllowances = CType(MyBase.Tables("dtAllowances"), dtAllowancesDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtAllowances) Is Nothing) Then
                Me.tabledtAllowances.InitVars()
            End If
        End If
        Me.tabledtDeduction = CType(MyBase.Tables("dtDeduction"), dtDeductionDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtDeduction) Is Nothing) Then
                Me.tabledtDeduction.InitVars()
            End If
        End If
        Me.tabledtSalaries = CType(MyBase.Tables("dtSalaries"), dtSalariesDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtSalaries) Is Nothing) Then
                Me.tabledtSalaries.InitVars()
            End If
        End If
        Me.tabledtSalaryDate = CType(MyBase.Tables("dtSalaryDate"), dtSalaryDateDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtSalaryDate) Is Nothing) Then
                Me.tabledtSalaryDate.InitVars()
            End If
        End If
        Me.tabledtCompany = CType(MyBase.Tables("dtCompany"), dtCompanyDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtCompany) Is Nothing) Then
                Me.tabledtCompany.InitVars()
            End If
        End If
        Me.tabledtBankPayments = CType(MyBase.Tables("dtBankPayments"), dtBankPaymentsDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtBankPayments) Is Nothing) Then
                Me.tabledtBankPayments.InitVars()
            End If
        End If
        Me.tabledtSSF = CType(MyBase.Tables("dtSSF"), dtSSFDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtSSF) Is Nothing) Then
                Me.tabledtSSF.InitVars()
            End If
        End If
        Me.tabledtIncomeTaxPaid = CType(MyBase.Tables("dtIncomeTaxPaid"), dtIncomeTaxPaidDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtIncomeTaxPaid) Is Nothing) Then
                Me.tabledtIncomeTaxPaid.InitVars()
            End If
        End If
        Me.tabledtBasicSalary = CType(MyBase.Tables("dtBasicSalary"), dtBasicSalaryDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtBasicSalary) Is Nothing) Then
                Me.tabledtBasicSalary.InitVars()
            End If
        End If
        Me.tabledtEmployeeBalance = CType(MyBase.Tables("dtEmployeeBalance"), dtEmployeeBalanceDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtEmployeeBalance) Is Nothing) Then
                Me.tabledtEmployeeBalance.InitVars()
            End If
        End If
        Me.tabledtEmployeeStatementLoans = CType(MyBase.Tables("dtEmployeeStatementLoans"), dtEmployeeStatementLoansDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtEmployeeStatementLoans) Is Nothing) Then
                Me.tabledtEmployeeStatementLoans.InitVars()
            End If
        End If
        Me.tabledtEmployeeStatementLoansPayments = CType(MyBase.Tables("dtEmployeeStatementLoansPayments"), dtEmployeeStatementLoansPaymentsDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtEmployeeStatementLoansPayments) Is Nothing) Then
                Me.tabledtEmployeeStatementLoansPayments.InitVars()
            End If
        End If
        Me.tabledtSSFPercent = CType(MyBase.Tables("dtSSFPercent"), dtSSFPercentDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtSSFPercent) Is Nothing) Then
                Me.tabledtSSFPercent.InitVars()
            End If
        End If
        Me.tabledtSSFPercent1 = CType(MyBase.Tables("dtSSFPercent1"), dtSSFPercent1DataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtSSFPercent1) Is Nothing) Then
                Me.tabledtSSFPercent1.InitVars()
            End If
        End If
        Me.tabledtSSF1 = CType(MyBase.Tables("dtSSF1"), dtSSF1DataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtSSF1) Is Nothing) Then
                Me.tabledtSSF1.InitVars()
            End If
        End If
        Me.tabledtSSFPercent1old = CType(MyBase.Tables("dtSSFPercent1old"), dtSSFPercent1oldDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtSSFPercent1old) Is Nothing) Then
                Me.tabledtSSFPercent1old.InitVars()
            End If
        End If
        Me.tabledtSSFold = CType(MyBase.Tables("dtSSFold"), dtSSFoldDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtSSFold) Is Nothing) Then
                Me.tabledtSSFold.InitVars()
            End If
        End If
        Me.tabledtSSF1old = CType(MyBase.Tables("dtSSF1old"), dtSSF1oldDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtSSF1old) Is Nothing) Then
                Me.tabledtSSF1old.InitVars()
            End If
        End If
        Me.tabledtSSFPercentold = CType(MyBase.Tables("dtSSFPercentold"), dtSSFPercentoldDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtSSFPercentold) Is Nothing) Then
                Me.tabledtSSFPercentold.InitVars()
            End If
        End If
        Me.tabledtProcessedSalaries = CType(MyBase.Tables("dtProcessedSalaries"), dtProcessedSalariesDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtProcessedSalaries) Is Nothing) Then
                Me.tabledtProcessedSalaries.InitVars()
            End If
        End If
        Me.tabledtProcessedBankSalaries = CType(MyBase.Tables("dtProcessedBankSalaries"), dtProcessedBankSalariesDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtProcessedBankSalaries) Is Nothing) Then
                Me.tabledtProcessedBankSalaries.InitVars()
            End If
        End If
        Me.tabledtProcessedBy = CType(MyBase.Tables("dtProcessedBy"), dtProcessedByDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtProcessedBy) Is Nothing) Then
                Me.tabledtProcessedBy.InitVars()
            End If
        End If
        Me.tabledtBankLetter = CType(MyBase.Tables("dtBankLetter"), dtBankLetterDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtBankLetter) Is Nothing) Then
                Me.tabledtBankLetter.InitVars()
            End If
        End If
        Me.tabledtBank = CType(MyBase.Tables("dtBank"), dtBankDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtBank) Is Nothing) Then
                Me.tabledtBank.InitVars()
            End If
        End If
        Me.tabledtAllProcessedSalaries = CType(MyBase.Tables("dtAllProcessedSalaries"), dtAllProcessedSalariesDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtAllProcessedSalaries) Is Nothing) Then
                Me.tabledtAllProcessedSalaries.InitVars()
            End If
        End If
        Me.tabledtWatermark = CType(MyBase.Tables("dtWatermark"), dtWatermarkDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtWatermark) Is Nothing) Then
                Me.tabledtWatermark.InitVars()
            End If
        End If
        Me.tabledtOtherrContributions = CType(MyBase.Tables("dtOtherrContributions"), dtOtherrContributionsDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtOtherrContributions) Is Nothing) Then
                Me.tabledtOtherrContributions.InitVars()
            End If
        End If
        Me.tabledtDates = CType(MyBase.Tables("dtDates"), dtDatesDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtDates) Is Nothing) Then
                Me.tabledtDates.InitVars()
            End If
        End If
        Me.tabledtPayRollDetails = CType(MyBase.Tables("dtPayRollDetails"), dtPayRollDetailsDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtPayRollDetails) Is Nothing) Then
                Me.tabledtPayRollDetails.InitVars()
            End If
        End If
        Me.tabledtCurrency = CType(MyBase.Tables("dtCurrency"), dtCurrencyDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtCurrency) Is Nothing) Then
                Me.tabledtCurrency.InitVars()
            End If
        End If
        Me.tabledtEmployeeTotalLoan = CType(MyBase.Tables("dtEmployeeTotalLoan"), dtEmployeeTotalLoanDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtEmployeeTotalLoan) Is Nothing) Then
                Me.tabledtEmployeeTotalLoan.InitVars()
            End If
        End If
        Me.tabledtTiers = CType(MyBase.Tables("dtTiers"), dtTiersDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtTiers) Is Nothing) Then
                Me.tabledtTiers.InitVars()
            End If
        End If
        Me.tabledtAllowanceLetter = CType(MyBase.Tables("dtAllowanceLetter"), dtAllowanceLetterDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtAllowanceLetter) Is Nothing) Then
                Me.tabledtAllowanceLetter.InitVars()
            End If
        End If
        Me.tabledtBankDetails = CType(MyBase.Tables("dtBankDetails"), dtBankDetailsDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtBankDetails) Is Nothing) Then
                Me.tabledtBankDetails.InitVars()
            End If
        End If
        Me.tabledtAllowanceStaffList = CType(MyBase.Tables("dtAllowanceStaffList"), dtAllowanceStaffListDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtAllowanceStaffList) Is Nothing) Then
                Me.tabledtAllowanceStaffList.InitVars()
            End If
        End If
        Me.tabledtGeneralManager = CType(MyBase.Tables("dtGeneralManager"), dtGeneralManagerDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtGeneralManager) Is Nothing) Then
                Me.tabledtGeneralManager.InitVars()
            End If
        End If
        Me.tabledtFinanceManager = CType(MyBase.Tables("dtFinanceManager"), dtFinanceManagerDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtFinanceManager) Is Nothing) Then
                Me.tabledtFinanceManager.InitVars()
            End If
        End If
        Me.tabledtLetterDetails = CType(MyBase.Tables("dtLetterDetails"), dtLetterDetailsDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtLetterDetails) Is Nothing) Then
                Me.tabledtLetterDetails.InitVars()
            End If
        End If
        Me.tabledtSalaryLetter = CType(MyBase.Tables("dtSalaryLetter"), dtSalaryLetterDataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtSalaryLetter) Is Nothing) Then
                Me.tabledtSalaryLetter.InitVars()
            End If
        End If
        Me.tabledtSSFTier2 = CType(MyBase.Tables("dtSSFTier2"), dtSSFTier2DataTable)
        If (initTable = True) Then
            If (Not (Me.tabledtSSFTier2) Is Nothing) Then
                Me.tabledtSSFTier2.InitVars()
            End If
        End If
    End Sub

End Class
