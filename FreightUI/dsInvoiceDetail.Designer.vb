'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsInvoiceDetail"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsInvoiceDetail
    Inherits Global.System.Data.DataSet
    
    Private tabledtInvoiceDetails As dtInvoiceDetailsDataTable
    
    Private tabledtHouseIncomeExpenses As dtHouseIncomeExpensesDataTable
    
    Private tabledtDailySummary As dtDailySummaryDataTable
    
    Private tabledtClientDebitNote As dtClientDebitNoteDataTable
    
    Private tabledtInvoiceDetailsCurrency As dtInvoiceDetailsCurrencyDataTable
    
    Private tabledtMasterExpenses As dtMasterExpensesDataTable
    
    Private tabledtShipperInvoiceDetails As dtShipperInvoiceDetailsDataTable
    
    Private tabledtCurRate As dtCurRateDataTable
    
    Private tabledtCurrencyInvoiceDetail As dtCurrencyInvoiceDetailDataTable
    
    Private tabledtInvoiceBreakdown As dtInvoiceBreakdownDataTable
    
    Private tabledtBulkInvoiceDestination As dtBulkInvoiceDestinationDataTable
    
    Private tabledtEstimateDetails As dtEstimateDetailsDataTable
    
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
            If (Not (ds.Tables("dtInvoiceDetails")) Is Nothing) Then
                MyBase.Tables.Add(New dtInvoiceDetailsDataTable(ds.Tables("dtInvoiceDetails")))
            End If
            If (Not (ds.Tables("dtHouseIncomeExpenses")) Is Nothing) Then
                MyBase.Tables.Add(New dtHouseIncomeExpensesDataTable(ds.Tables("dtHouseIncomeExpenses")))
            End If
            If (Not (ds.Tables("dtDailySummary")) Is Nothing) Then
                MyBase.Tables.Add(New dtDailySummaryDataTable(ds.Tables("dtDailySummary")))
            End If
            If (Not (ds.Tables("dtClientDebitNote")) Is Nothing) Then
                MyBase.Tables.Add(New dtClientDebitNoteDataTable(ds.Tables("dtClientDebitNote")))
            End If
            If (Not (ds.Tables("dtInvoiceDetailsCurrency")) Is Nothing) Then
                MyBase.Tables.Add(New dtInvoiceDetailsCurrencyDataTable(ds.Tables("dtInvoiceDetailsCurrency")))
            End If
            If (Not (ds.Tables("dtMasterExpenses")) Is Nothing) Then
                MyBase.Tables.Add(New dtMasterExpensesDataTable(ds.Tables("dtMasterExpenses")))
            End If
            If (Not (ds.Tables("dtShipperInvoiceDetails")) Is Nothing) Then
                MyBase.Tables.Add(New dtShipperInvoiceDetailsDataTable(ds.Tables("dtShipperInvoiceDetails")))
            End If
            If (Not (ds.Tables("dtCurRate")) Is Nothing) Then
                MyBase.Tables.Add(New dtCurRateDataTable(ds.Tables("dtCurRate")))
            End If
            If (Not (ds.Tables("dtCurrencyInvoiceDetail")) Is Nothing) Then
                MyBase.Tables.Add(New dtCurrencyInvoiceDetailDataTable(ds.Tables("dtCurrencyInvoiceDetail")))
            End If
            If (Not (ds.Tables("dtInvoiceBreakdown")) Is Nothing) Then
                MyBase.Tables.Add(New dtInvoiceBreakdownDataTable(ds.Tables("dtInvoiceBreakdown")))
            End If
            If (Not (ds.Tables("dtBulkInvoiceDestination")) Is Nothing) Then
                MyBase.Tables.Add(New dtBulkInvoiceDestinationDataTable(ds.Tables("dtBulkInvoiceDestination")))
            End If
            If (Not (ds.Tables("dtEstimateDetails")) Is Nothing) Then
                MyBase.Tables.Add(New dtEstimateDetailsDataTable(ds.Tables("dtEstimateDetails")))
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
    Public ReadOnly Property dtInvoiceDetails() As dtInvoiceDetailsDataTable
        Get
            Return Me.tabledtInvoiceDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtHouseIncomeExpenses() As dtHouseIncomeExpensesDataTable
        Get
            Return Me.tabledtHouseIncomeExpenses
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
    Public ReadOnly Property dtClientDebitNote() As dtClientDebitNoteDataTable
        Get
            Return Me.tabledtClientDebitNote
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtInvoiceDetailsCurrency() As dtInvoiceDetailsCurrencyDataTable
        Get
            Return Me.tabledtInvoiceDetailsCurrency
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtMasterExpenses() As dtMasterExpensesDataTable
        Get
            Return Me.tabledtMasterExpenses
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtShipperInvoiceDetails() As dtShipperInvoiceDetailsDataTable
        Get
            Return Me.tabledtShipperInvoiceDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtCurRate() As dtCurRateDataTable
        Get
            Return Me.tabledtCurRate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtCurrencyInvoiceDetail() As dtCurrencyInvoiceDetailDataTable
        Get
            Return Me.tabledtCurrencyInvoiceDetail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtInvoiceBreakdown() As dtInvoiceBreakdownDataTable
        Get
            Return Me.tabledtInvoiceBreakdown
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBulkInvoiceDestination() As dtBulkInvoiceDestinationDataTable
        Get
            Return Me.tabledtBulkInvoiceDestination
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtEstimateDetails() As dtEstimateDetailsDataTable
        Get
            Return Me.tabledtEstimateDetails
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
        Dim cln As dsInvoiceDetail = CType(MyBase.Clone,dsInvoiceDetail)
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
            If (Not (ds.Tables("dtInvoiceDetails")) Is Nothing) Then
                MyBase.Tables.Add(New dtInvoiceDetailsDataTable(ds.Tables("dtInvoiceDetails")))
            End If
            If (Not (ds.Tables("dtHouseIncomeExpenses")) Is Nothing) Then
                MyBase.Tables.Add(New dtHouseIncomeExpensesDataTable(ds.Tables("dtHouseIncomeExpenses")))
            End If
            If (Not (ds.Tables("dtDailySummary")) Is Nothing) Then
                MyBase.Tables.Add(New dtDailySummaryDataTable(ds.Tables("dtDailySummary")))
            End If
            If (Not (ds.Tables("dtClientDebitNote")) Is Nothing) Then
                MyBase.Tables.Add(New dtClientDebitNoteDataTable(ds.Tables("dtClientDebitNote")))
            End If
            If (Not (ds.Tables("dtInvoiceDetailsCurrency")) Is Nothing) Then
                MyBase.Tables.Add(New dtInvoiceDetailsCurrencyDataTable(ds.Tables("dtInvoiceDetailsCurrency")))
            End If
            If (Not (ds.Tables("dtMasterExpenses")) Is Nothing) Then
                MyBase.Tables.Add(New dtMasterExpensesDataTable(ds.Tables("dtMasterExpenses")))
            End If
            If (Not (ds.Tables("dtShipperInvoiceDetails")) Is Nothing) Then
                MyBase.Tables.Add(New dtShipperInvoiceDetailsDataTable(ds.Tables("dtShipperInvoiceDetails")))
            End If
            If (Not (ds.Tables("dtCurRate")) Is Nothing) Then
                MyBase.Tables.Add(New dtCurRateDataTable(ds.Tables("dtCurRate")))
            End If
            If (Not (ds.Tables("dtCurrencyInvoiceDetail")) Is Nothing) Then
                MyBase.Tables.Add(New dtCurrencyInvoiceDetailDataTable(ds.Tables("dtCurrencyInvoiceDetail")))
            End If
            If (Not (ds.Tables("dtInvoiceBreakdown")) Is Nothing) Then
                MyBase.Tables.Add(New dtInvoiceBreakdownDataTable(ds.Tables("dtInvoiceBreakdown")))
            End If
            If (Not (ds.Tables("dtBulkInvoiceDestination")) Is Nothing) Then
                MyBase.Tables.Add(New dtBulkInvoiceDestinationDataTable(ds.Tables("dtBulkInvoiceDestination")))
            End If
            If (Not (ds.Tables("dtEstimateDetails")) Is Nothing) Then
                MyBase.Tables.Add(New dtEstimateDetailsDataTable(ds.Tables("dtEstimateDetails")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabledtInvoiceDetails = CType(MyBase.Tables("dtInvoiceDetails"),dtInvoiceDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtInvoiceDetails) Is Nothing) Then
                Me.tabledtInvoiceDetails.InitVars
            End If
        End If
        Me.tabledtHouseIncomeExpenses = CType(MyBase.Tables("dtHouseIncomeExpenses"),dtHouseIncomeExpensesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtHouseIncomeExpenses) Is Nothing) Then
                Me.tabledtHouseIncomeExpenses.InitVars
            End If
        End If
        Me.tabledtDailySummary = CType(MyBase.Tables("dtDailySummary"),dtDailySummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDailySummary) Is Nothing) Then
                Me.tabledtDailySummary.InitVars
            End If
        End If
        Me.tabledtClientDebitNote = CType(MyBase.Tables("dtClientDebitNote"),dtClientDebitNoteDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtClientDebitNote) Is Nothing) Then
                Me.tabledtClientDebitNote.InitVars
            End If
        End If
        Me.tabledtInvoiceDetailsCurrency = CType(MyBase.Tables("dtInvoiceDetailsCurrency"),dtInvoiceDetailsCurrencyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtInvoiceDetailsCurrency) Is Nothing) Then
                Me.tabledtInvoiceDetailsCurrency.InitVars
            End If
        End If
        Me.tabledtMasterExpenses = CType(MyBase.Tables("dtMasterExpenses"),dtMasterExpensesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtMasterExpenses) Is Nothing) Then
                Me.tabledtMasterExpenses.InitVars
            End If
        End If
        Me.tabledtShipperInvoiceDetails = CType(MyBase.Tables("dtShipperInvoiceDetails"),dtShipperInvoiceDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtShipperInvoiceDetails) Is Nothing) Then
                Me.tabledtShipperInvoiceDetails.InitVars
            End If
        End If
        Me.tabledtCurRate = CType(MyBase.Tables("dtCurRate"),dtCurRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCurRate) Is Nothing) Then
                Me.tabledtCurRate.InitVars
            End If
        End If
        Me.tabledtCurrencyInvoiceDetail = CType(MyBase.Tables("dtCurrencyInvoiceDetail"),dtCurrencyInvoiceDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCurrencyInvoiceDetail) Is Nothing) Then
                Me.tabledtCurrencyInvoiceDetail.InitVars
            End If
        End If
        Me.tabledtInvoiceBreakdown = CType(MyBase.Tables("dtInvoiceBreakdown"),dtInvoiceBreakdownDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtInvoiceBreakdown) Is Nothing) Then
                Me.tabledtInvoiceBreakdown.InitVars
            End If
        End If
        Me.tabledtBulkInvoiceDestination = CType(MyBase.Tables("dtBulkInvoiceDestination"),dtBulkInvoiceDestinationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBulkInvoiceDestination) Is Nothing) Then
                Me.tabledtBulkInvoiceDestination.InitVars
            End If
        End If
        Me.tabledtEstimateDetails = CType(MyBase.Tables("dtEstimateDetails"),dtEstimateDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtEstimateDetails) Is Nothing) Then
                Me.tabledtEstimateDetails.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsInvoiceDetail"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsInvoiceDetail.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabledtInvoiceDetails = New dtInvoiceDetailsDataTable()
        MyBase.Tables.Add(Me.tabledtInvoiceDetails)
        Me.tabledtHouseIncomeExpenses = New dtHouseIncomeExpensesDataTable()
        MyBase.Tables.Add(Me.tabledtHouseIncomeExpenses)
        Me.tabledtDailySummary = New dtDailySummaryDataTable()
        MyBase.Tables.Add(Me.tabledtDailySummary)
        Me.tabledtClientDebitNote = New dtClientDebitNoteDataTable()
        MyBase.Tables.Add(Me.tabledtClientDebitNote)
        Me.tabledtInvoiceDetailsCurrency = New dtInvoiceDetailsCurrencyDataTable()
        MyBase.Tables.Add(Me.tabledtInvoiceDetailsCurrency)
        Me.tabledtMasterExpenses = New dtMasterExpensesDataTable()
        MyBase.Tables.Add(Me.tabledtMasterExpenses)
        Me.tabledtShipperInvoiceDetails = New dtShipperInvoiceDetailsDataTable()
        MyBase.Tables.Add(Me.tabledtShipperInvoiceDetails)
        Me.tabledtCurRate = New dtCurRateDataTable()
        MyBase.Tables.Add(Me.tabledtCurRate)
        Me.tabledtCurrencyInvoiceDetail = New dtCurrencyInvoiceDetailDataTable()
        MyBase.Tables.Add(Me.tabledtCurrencyInvoiceDetail)
        Me.tabledtInvoiceBreakdown = New dtInvoiceBreakdownDataTable()
        MyBase.Tables.Add(Me.tabledtInvoiceBreakdown)
        Me.tabledtBulkInvoiceDestination = New dtBulkInvoiceDestinationDataTable()
        MyBase.Tables.Add(Me.tabledtBulkInvoiceDestination)
        Me.tabledtEstimateDetails = New dtEstimateDetailsDataTable()
        MyBase.Tables.Add(Me.tabledtEstimateDetails)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtInvoiceDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtHouseIncomeExpenses() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtDailySummary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtClientDebitNote() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtInvoiceDetailsCurrency() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtMasterExpenses() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtShipperInvoiceDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtCurRate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtCurrencyInvoiceDetail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtInvoiceBreakdown() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtBulkInvoiceDestination() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtEstimateDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
