Partial Public Class dsOtherExpenses
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtAgentLedgerCheque() As dtAgentLedgerChequeDataTable
        Get
            Return Me.tabledtAgentLedgerCheque
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtAgentName() As dtAgentNameDataTable
        Get
            Return Me.tabledtAgentName
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSundryDebtorsShippers() As dtSundryDebtorsShippersDataTable
        Get
            Return Me.tabledtSundryDebtorsShippers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSundryCreditors() As dtSundryCreditorsDataTable
        Get
            Return Me.tabledtSundryCreditors
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDailySummaryEmpAcc() As dtDailySummaryEmpAccDataTable
        Get
            Return Me.tabledtDailySummaryEmpAcc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSundryCredits() As dtSundryCreditsDataTable
        Get
            Return Me.tabledtSundryCredits
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtAgentLedger() As dtAgentLedgerDataTable
        Get
            Return Me.tabledtAgentLedger
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtShippinglineLedger() As dtShippinglineLedgerDataTable
        Get
            Return Me.tabledtShippinglineLedger
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtPlaceofIssue() As dtPlaceofIssueDataTable
        Get
            Return Me.tabledtPlaceofIssue
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSundryDebtors1() As dtSundryDebtors1DataTable
        Get
            Return Me.tabledtSundryDebtors1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtExpenses() As dtExpensesDataTable
        Get
            Return Me.tabledtExpenses
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtPettyCashBook1() As dtPettyCashBook1DataTable
        Get
            Return Me.tabledtPettyCashBook1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtPettyCashBook3() As dtPettyCashBook3DataTable
        Get
            Return Me.tabledtPettyCashBook3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtOtherIncome() As dtOtherIncomeDataTable
        Get
            Return Me.tabledtOtherIncome
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtCheques() As dtChequesDataTable
        Get
            Return Me.tabledtCheques
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtPettyCashRequest() As dtPettyCashRequestDataTable
        Get
            Return Me.tabledtPettyCashRequest
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtPettyCashBookSum() As dtPettyCashBookSumDataTable
        Get
            Return Me.tabledtPettyCashBookSum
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
        Dim cln As dsOtherExpenses = CType(MyBase.Clone,dsOtherExpenses)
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
