'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsSolutionReport"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsSolutionReport
    Inherits Global.System.Data.DataSet
    
    Private tabledtBalanceSheetAssets As dtBalanceSheetAssetsDataTable
    
    Private tabledtBalanceSheetProfit As dtBalanceSheetProfitDataTable
    
    Private tabledtBalanceSheetEquity As dtBalanceSheetEquityDataTable
    
    Private tabledtBalanceSheetLiability As dtBalanceSheetLiabilityDataTable
    
    Private tabledtClientTurnover As dtClientTurnoverDataTable
    
    Private tabledtClientYearlyTurnover As dtClientYearlyTurnoverDataTable
    
    Private tabledtBLInvoice As dtBLInvoiceDataTable
    
    Private tabledtClientJobsProfitLoss As dtClientJobsProfitLossDataTable
    
    Private tabledtBOELevelPending As dtBOELevelPendingDataTable
    
    Private tabledtDeliveryNote As dtDeliveryNoteDataTable
    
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
            If (Not (ds.Tables("dtBalanceSheetAssets")) Is Nothing) Then
                MyBase.Tables.Add(New dtBalanceSheetAssetsDataTable(ds.Tables("dtBalanceSheetAssets")))
            End If
            If (Not (ds.Tables("dtBalanceSheetProfit")) Is Nothing) Then
                MyBase.Tables.Add(New dtBalanceSheetProfitDataTable(ds.Tables("dtBalanceSheetProfit")))
            End If
            If (Not (ds.Tables("dtBalanceSheetEquity")) Is Nothing) Then
                MyBase.Tables.Add(New dtBalanceSheetEquityDataTable(ds.Tables("dtBalanceSheetEquity")))
            End If
            If (Not (ds.Tables("dtBalanceSheetLiability")) Is Nothing) Then
                MyBase.Tables.Add(New dtBalanceSheetLiabilityDataTable(ds.Tables("dtBalanceSheetLiability")))
            End If
            If (Not (ds.Tables("dtClientTurnover")) Is Nothing) Then
                MyBase.Tables.Add(New dtClientTurnoverDataTable(ds.Tables("dtClientTurnover")))
            End If
            If (Not (ds.Tables("dtClientYearlyTurnover")) Is Nothing) Then
                MyBase.Tables.Add(New dtClientYearlyTurnoverDataTable(ds.Tables("dtClientYearlyTurnover")))
            End If
            If (Not (ds.Tables("dtBLInvoice")) Is Nothing) Then
                MyBase.Tables.Add(New dtBLInvoiceDataTable(ds.Tables("dtBLInvoice")))
            End If
            If (Not (ds.Tables("dtClientJobsProfitLoss")) Is Nothing) Then
                MyBase.Tables.Add(New dtClientJobsProfitLossDataTable(ds.Tables("dtClientJobsProfitLoss")))
            End If
            If (Not (ds.Tables("dtBOELevelPending")) Is Nothing) Then
                MyBase.Tables.Add(New dtBOELevelPendingDataTable(ds.Tables("dtBOELevelPending")))
            End If
            If (Not (ds.Tables("dtDeliveryNote")) Is Nothing) Then
                MyBase.Tables.Add(New dtDeliveryNoteDataTable(ds.Tables("dtDeliveryNote")))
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
    Public ReadOnly Property dtBalanceSheetAssets() As dtBalanceSheetAssetsDataTable
        Get
            Return Me.tabledtBalanceSheetAssets
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBalanceSheetProfit() As dtBalanceSheetProfitDataTable
        Get
            Return Me.tabledtBalanceSheetProfit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBalanceSheetEquity() As dtBalanceSheetEquityDataTable
        Get
            Return Me.tabledtBalanceSheetEquity
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBalanceSheetLiability() As dtBalanceSheetLiabilityDataTable
        Get
            Return Me.tabledtBalanceSheetLiability
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtClientTurnover() As dtClientTurnoverDataTable
        Get
            Return Me.tabledtClientTurnover
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtClientYearlyTurnover() As dtClientYearlyTurnoverDataTable
        Get
            Return Me.tabledtClientYearlyTurnover
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBLInvoice() As dtBLInvoiceDataTable
        Get
            Return Me.tabledtBLInvoice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtClientJobsProfitLoss() As dtClientJobsProfitLossDataTable
        Get
            Return Me.tabledtClientJobsProfitLoss
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBOELevelPending() As dtBOELevelPendingDataTable
        Get
            Return Me.tabledtBOELevelPending
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDeliveryNote() As dtDeliveryNoteDataTable
        Get
            Return Me.tabledtDeliveryNote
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
        Dim cln As dsSolutionReport = CType(MyBase.Clone,dsSolutionReport)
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
            If (Not (ds.Tables("dtBalanceSheetAssets")) Is Nothing) Then
                MyBase.Tables.Add(New dtBalanceSheetAssetsDataTable(ds.Tables("dtBalanceSheetAssets")))
            End If
            If (Not (ds.Tables("dtBalanceSheetProfit")) Is Nothing) Then
                MyBase.Tables.Add(New dtBalanceSheetProfitDataTable(ds.Tables("dtBalanceSheetProfit")))
            End If
            If (Not (ds.Tables("dtBalanceSheetEquity")) Is Nothing) Then
                MyBase.Tables.Add(New dtBalanceSheetEquityDataTable(ds.Tables("dtBalanceSheetEquity")))
            End If
            If (Not (ds.Tables("dtBalanceSheetLiability")) Is Nothing) Then
                MyBase.Tables.Add(New dtBalanceSheetLiabilityDataTable(ds.Tables("dtBalanceSheetLiability")))
            End If
            If (Not (ds.Tables("dtClientTurnover")) Is Nothing) Then
                MyBase.Tables.Add(New dtClientTurnoverDataTable(ds.Tables("dtClientTurnover")))
            End If
            If (Not (ds.Tables("dtClientYearlyTurnover")) Is Nothing) Then
                MyBase.Tables.Add(New dtClientYearlyTurnoverDataTable(ds.Tables("dtClientYearlyTurnover")))
            End If
            If (Not (ds.Tables("dtBLInvoice")) Is Nothing) Then
                MyBase.Tables.Add(New dtBLInvoiceDataTable(ds.Tables("dtBLInvoice")))
            End If
            If (Not (ds.Tables("dtClientJobsProfitLoss")) Is Nothing) Then
                MyBase.Tables.Add(New dtClientJobsProfitLossDataTable(ds.Tables("dtClientJobsProfitLoss")))
            End If
            If (Not (ds.Tables("dtBOELevelPending")) Is Nothing) Then
                MyBase.Tables.Add(New dtBOELevelPendingDataTable(ds.Tables("dtBOELevelPending")))
            End If
            If (Not (ds.Tables("dtDeliveryNote")) Is Nothing) Then
                MyBase.Tables.Add(New dtDeliveryNoteDataTable(ds.Tables("dtDeliveryNote")))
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
        Me.tabledtBalanceSheetAssets = CType(MyBase.Tables("dtBalanceSheetAssets"),dtBalanceSheetAssetsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBalanceSheetAssets) Is Nothing) Then
                Me.tabledtBalanceSheetAssets.InitVars
            End If
        End If
        Me.tabledtBalanceSheetProfit = CType(MyBase.Tables("dtBalanceSheetProfit"),dtBalanceSheetProfitDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBalanceSheetProfit) Is Nothing) Then
                Me.tabledtBalanceSheetProfit.InitVars
            End If
        End If
        Me.tabledtBalanceSheetEquity = CType(MyBase.Tables("dtBalanceSheetEquity"),dtBalanceSheetEquityDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBalanceSheetEquity) Is Nothing) Then
                Me.tabledtBalanceSheetEquity.InitVars
            End If
        End If
        Me.tabledtBalanceSheetLiability = CType(MyBase.Tables("dtBalanceSheetLiability"),dtBalanceSheetLiabilityDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBalanceSheetLiability) Is Nothing) Then
                Me.tabledtBalanceSheetLiability.InitVars
            End If
        End If
        Me.tabledtClientTurnover = CType(MyBase.Tables("dtClientTurnover"),dtClientTurnoverDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtClientTurnover) Is Nothing) Then
                Me.tabledtClientTurnover.InitVars
            End If
        End If
        Me.tabledtClientYearlyTurnover = CType(MyBase.Tables("dtClientYearlyTurnover"),dtClientYearlyTurnoverDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtClientYearlyTurnover) Is Nothing) Then
                Me.tabledtClientYearlyTurnover.InitVars
            End If
        End If
        Me.tabledtBLInvoice = CType(MyBase.Tables("dtBLInvoice"),dtBLInvoiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBLInvoice) Is Nothing) Then
                Me.tabledtBLInvoice.InitVars
            End If
        End If
        Me.tabledtClientJobsProfitLoss = CType(MyBase.Tables("dtClientJobsProfitLoss"),dtClientJobsProfitLossDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtClientJobsProfitLoss) Is Nothing) Then
                Me.tabledtClientJobsProfitLoss.InitVars
            End If
        End If
        Me.tabledtBOELevelPending = CType(MyBase.Tables("dtBOELevelPending"),dtBOELevelPendingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBOELevelPending) Is Nothing) Then
                Me.tabledtBOELevelPending.InitVars
            End If
        End If
        Me.tabledtDeliveryNote = CType(MyBase.Tables("dtDeliveryNote"),dtDeliveryNoteDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDeliveryNote) Is Nothing) Then
                Me.tabledtDeliveryNote.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsSolutionReport"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSolutionReport.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabledtBalanceSheetAssets = New dtBalanceSheetAssetsDataTable()
        MyBase.Tables.Add(Me.tabledtBalanceSheetAssets)
        Me.tabledtBalanceSheetProfit = New dtBalanceSheetProfitDataTable()
        MyBase.Tables.Add(Me.tabledtBalanceSheetProfit)
        Me.tabledtBalanceSheetEquity = New dtBalanceSheetEquityDataTable()
        MyBase.Tables.Add(Me.tabledtBalanceSheetEquity)
        Me.tabledtBalanceSheetLiability = New dtBalanceSheetLiabilityDataTable()
        MyBase.Tables.Add(Me.tabledtBalanceSheetLiability)
        Me.tabledtClientTurnover = New dtClientTurnoverDataTable()
        MyBase.Tables.Add(Me.tabledtClientTurnover)
        Me.tabledtClientYearlyTurnover = New dtClientYearlyTurnoverDataTable()
        MyBase.Tables.Add(Me.tabledtClientYearlyTurnover)
        Me.tabledtBLInvoice = New dtBLInvoiceDataTable()
        MyBase.Tables.Add(Me.tabledtBLInvoice)
        Me.tabledtClientJobsProfitLoss = New dtClientJobsProfitLossDataTable()
        MyBase.Tables.Add(Me.tabledtClientJobsProfitLoss)
        Me.tabledtBOELevelPending = New dtBOELevelPendingDataTable()
        MyBase.Tables.Add(Me.tabledtBOELevelPending)
        Me.tabledtDeliveryNote = New dtDeliveryNoteDataTable()
        MyBase.Tables.Add(Me.tabledtDeliveryNote)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtBalanceSheetAssets() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtBalanceSheetProfit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtBalanceSheetEquity() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtBalanceSheetLiability() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtClientTurnover() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtClientYearlyTurnover() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtBLInvoice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtClientJobsProfitLoss() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtBOELevelPending() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtDeliveryNote() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsSolutionReport = New dsSolutionReport()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtBalanceSheetAssetsDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtBalanceSheetAssetsRow)
        
        Private columnAccName As Global.System.Data.DataColumn
        
        Private columnDr As Global.System.Data.DataColumn
        
        Private columnCr As Global.System.Data.DataColumn
        
        Private columnNetBalance As Global.System.Data.DataColumn
        
        Private columnAccountType As Global.System.Data.DataColumn
        
        Private columnAccItem As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtBalanceSheetAssets"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtBalanceSheetAssetsRowChanging As dtBalanceSheetAssetsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtBalanceSheetAssetsRowChanged As dtBalanceSheetAssetsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtBalanceSheetAssetsRowDeleting As dtBalanceSheetAssetsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtBalanceSheetAssetsRowDeleted As dtBalanceSheetAssetsRowChangeEventHandler
        
    End Class
    
End Class
