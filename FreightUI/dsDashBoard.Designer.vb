'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsDashBoard"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsDashBoard
    Inherits Global.System.Data.DataSet
    
    Private tabledtCCVR As dtCCVRDataTable
    
    Private tabledtStaffUpdates As dtStaffUpdatesDataTable
    
    Private tabledtSafeCCVR As dtSafeCCVRDataTable
    
    Private tabledtOperationStaff As dtOperationStaffDataTable
    
    Private tabledtImportClients As dtImportClientsDataTable
    
    Private tabledtOperationStaffYear As dtOperationStaffYearDataTable
    
    Private tabledtShiplineStaff As dtShiplineStaffDataTable
    
    Private tabledtCCVRToCleared As dtCCVRToClearedDataTable
    
    Private tabledtShortages As dtShortagesDataTable
    
    Private tabledtOperationStaffPeriod As dtOperationStaffPeriodDataTable
    
    Private tabledtLineStaffPeriod As dtLineStaffPeriodDataTable
    
    Private tabledtStaffPeriodicUpdates As dtStaffPeriodicUpdatesDataTable
    
    Private tabledtAuditTrail As dtAuditTrailDataTable
    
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
            If (Not (ds.Tables("dtCCVR")) Is Nothing) Then
                MyBase.Tables.Add(New dtCCVRDataTable(ds.Tables("dtCCVR")))
            End If
            If (Not (ds.Tables("dtStaffUpdates")) Is Nothing) Then
                MyBase.Tables.Add(New dtStaffUpdatesDataTable(ds.Tables("dtStaffUpdates")))
            End If
            If (Not (ds.Tables("dtSafeCCVR")) Is Nothing) Then
                MyBase.Tables.Add(New dtSafeCCVRDataTable(ds.Tables("dtSafeCCVR")))
            End If
            If (Not (ds.Tables("dtOperationStaff")) Is Nothing) Then
                MyBase.Tables.Add(New dtOperationStaffDataTable(ds.Tables("dtOperationStaff")))
            End If
            If (Not (ds.Tables("dtImportClients")) Is Nothing) Then
                MyBase.Tables.Add(New dtImportClientsDataTable(ds.Tables("dtImportClients")))
            End If
            If (Not (ds.Tables("dtOperationStaffYear")) Is Nothing) Then
                MyBase.Tables.Add(New dtOperationStaffYearDataTable(ds.Tables("dtOperationStaffYear")))
            End If
            If (Not (ds.Tables("dtShiplineStaff")) Is Nothing) Then
                MyBase.Tables.Add(New dtShiplineStaffDataTable(ds.Tables("dtShiplineStaff")))
            End If
            If (Not (ds.Tables("dtCCVRToCleared")) Is Nothing) Then
                MyBase.Tables.Add(New dtCCVRToClearedDataTable(ds.Tables("dtCCVRToCleared")))
            End If
            If (Not (ds.Tables("dtShortages")) Is Nothing) Then
                MyBase.Tables.Add(New dtShortagesDataTable(ds.Tables("dtShortages")))
            End If
            If (Not (ds.Tables("dtOperationStaffPeriod")) Is Nothing) Then
                MyBase.Tables.Add(New dtOperationStaffPeriodDataTable(ds.Tables("dtOperationStaffPeriod")))
            End If
            If (Not (ds.Tables("dtLineStaffPeriod")) Is Nothing) Then
                MyBase.Tables.Add(New dtLineStaffPeriodDataTable(ds.Tables("dtLineStaffPeriod")))
            End If
            If (Not (ds.Tables("dtStaffPeriodicUpdates")) Is Nothing) Then
                MyBase.Tables.Add(New dtStaffPeriodicUpdatesDataTable(ds.Tables("dtStaffPeriodicUpdates")))
            End If
            If (Not (ds.Tables("dtAuditTrail")) Is Nothing) Then
                MyBase.Tables.Add(New dtAuditTrailDataTable(ds.Tables("dtAuditTrail")))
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
    Public ReadOnly Property dtCCVR() As dtCCVRDataTable
        Get
            Return Me.tabledtCCVR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtStaffUpdates() As dtStaffUpdatesDataTable
        Get
            Return Me.tabledtStaffUpdates
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSafeCCVR() As dtSafeCCVRDataTable
        Get
            Return Me.tabledtSafeCCVR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtOperationStaff() As dtOperationStaffDataTable
        Get
            Return Me.tabledtOperationStaff
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtImportClients() As dtImportClientsDataTable
        Get
            Return Me.tabledtImportClients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtOperationStaffYear() As dtOperationStaffYearDataTable
        Get
            Return Me.tabledtOperationStaffYear
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtShiplineStaff() As dtShiplineStaffDataTable
        Get
            Return Me.tabledtShiplineStaff
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtCCVRToCleared() As dtCCVRToClearedDataTable
        Get
            Return Me.tabledtCCVRToCleared
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtShortages() As dtShortagesDataTable
        Get
            Return Me.tabledtShortages
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtOperationStaffPeriod() As dtOperationStaffPeriodDataTable
        Get
            Return Me.tabledtOperationStaffPeriod
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtLineStaffPeriod() As dtLineStaffPeriodDataTable
        Get
            Return Me.tabledtLineStaffPeriod
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtStaffPeriodicUpdates() As dtStaffPeriodicUpdatesDataTable
        Get
            Return Me.tabledtStaffPeriodicUpdates
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtAuditTrail() As dtAuditTrailDataTable
        Get
            Return Me.tabledtAuditTrail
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
        Dim cln As dsDashBoard = CType(MyBase.Clone,dsDashBoard)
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
            If (Not (ds.Tables("dtCCVR")) Is Nothing) Then
                MyBase.Tables.Add(New dtCCVRDataTable(ds.Tables("dtCCVR")))
            End If
            If (Not (ds.Tables("dtStaffUpdates")) Is Nothing) Then
                MyBase.Tables.Add(New dtStaffUpdatesDataTable(ds.Tables("dtStaffUpdates")))
            End If
            If (Not (ds.Tables("dtSafeCCVR")) Is Nothing) Then
                MyBase.Tables.Add(New dtSafeCCVRDataTable(ds.Tables("dtSafeCCVR")))
            End If
            If (Not (ds.Tables("dtOperationStaff")) Is Nothing) Then
                MyBase.Tables.Add(New dtOperationStaffDataTable(ds.Tables("dtOperationStaff")))
            End If
            If (Not (ds.Tables("dtImportClients")) Is Nothing) Then
                MyBase.Tables.Add(New dtImportClientsDataTable(ds.Tables("dtImportClients")))
            End If
            If (Not (ds.Tables("dtOperationStaffYear")) Is Nothing) Then
                MyBase.Tables.Add(New dtOperationStaffYearDataTable(ds.Tables("dtOperationStaffYear")))
            End If
            If (Not (ds.Tables("dtShiplineStaff")) Is Nothing) Then
                MyBase.Tables.Add(New dtShiplineStaffDataTable(ds.Tables("dtShiplineStaff")))
            End If
            If (Not (ds.Tables("dtCCVRToCleared")) Is Nothing) Then
                MyBase.Tables.Add(New dtCCVRToClearedDataTable(ds.Tables("dtCCVRToCleared")))
            End If
            If (Not (ds.Tables("dtShortages")) Is Nothing) Then
                MyBase.Tables.Add(New dtShortagesDataTable(ds.Tables("dtShortages")))
            End If
            If (Not (ds.Tables("dtOperationStaffPeriod")) Is Nothing) Then
                MyBase.Tables.Add(New dtOperationStaffPeriodDataTable(ds.Tables("dtOperationStaffPeriod")))
            End If
            If (Not (ds.Tables("dtLineStaffPeriod")) Is Nothing) Then
                MyBase.Tables.Add(New dtLineStaffPeriodDataTable(ds.Tables("dtLineStaffPeriod")))
            End If
            If (Not (ds.Tables("dtStaffPeriodicUpdates")) Is Nothing) Then
                MyBase.Tables.Add(New dtStaffPeriodicUpdatesDataTable(ds.Tables("dtStaffPeriodicUpdates")))
            End If
            If (Not (ds.Tables("dtAuditTrail")) Is Nothing) Then
                MyBase.Tables.Add(New dtAuditTrailDataTable(ds.Tables("dtAuditTrail")))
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
        Me.tabledtCCVR = CType(MyBase.Tables("dtCCVR"),dtCCVRDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCCVR) Is Nothing) Then
                Me.tabledtCCVR.InitVars
            End If
        End If
        Me.tabledtStaffUpdates = CType(MyBase.Tables("dtStaffUpdates"),dtStaffUpdatesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtStaffUpdates) Is Nothing) Then
                Me.tabledtStaffUpdates.InitVars
            End If
        End If
        Me.tabledtSafeCCVR = CType(MyBase.Tables("dtSafeCCVR"),dtSafeCCVRDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSafeCCVR) Is Nothing) Then
                Me.tabledtSafeCCVR.InitVars
            End If
        End If
        Me.tabledtOperationStaff = CType(MyBase.Tables("dtOperationStaff"),dtOperationStaffDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtOperationStaff) Is Nothing) Then
                Me.tabledtOperationStaff.InitVars
            End If
        End If
        Me.tabledtImportClients = CType(MyBase.Tables("dtImportClients"),dtImportClientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtImportClients) Is Nothing) Then
                Me.tabledtImportClients.InitVars
            End If
        End If
        Me.tabledtOperationStaffYear = CType(MyBase.Tables("dtOperationStaffYear"),dtOperationStaffYearDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtOperationStaffYear) Is Nothing) Then
                Me.tabledtOperationStaffYear.InitVars
            End If
        End If
        Me.tabledtShiplineStaff = CType(MyBase.Tables("dtShiplineStaff"),dtShiplineStaffDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtShiplineStaff) Is Nothing) Then
                Me.tabledtShiplineStaff.InitVars
            End If
        End If
        Me.tabledtCCVRToCleared = CType(MyBase.Tables("dtCCVRToCleared"),dtCCVRToClearedDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCCVRToCleared) Is Nothing) Then
                Me.tabledtCCVRToCleared.InitVars
            End If
        End If
        Me.tabledtShortages = CType(MyBase.Tables("dtShortages"),dtShortagesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtShortages) Is Nothing) Then
                Me.tabledtShortages.InitVars
            End If
        End If
        Me.tabledtOperationStaffPeriod = CType(MyBase.Tables("dtOperationStaffPeriod"),dtOperationStaffPeriodDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtOperationStaffPeriod) Is Nothing) Then
                Me.tabledtOperationStaffPeriod.InitVars
            End If
        End If
        Me.tabledtLineStaffPeriod = CType(MyBase.Tables("dtLineStaffPeriod"),dtLineStaffPeriodDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtLineStaffPeriod) Is Nothing) Then
                Me.tabledtLineStaffPeriod.InitVars
            End If
        End If
        Me.tabledtStaffPeriodicUpdates = CType(MyBase.Tables("dtStaffPeriodicUpdates"),dtStaffPeriodicUpdatesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtStaffPeriodicUpdates) Is Nothing) Then
                Me.tabledtStaffPeriodicUpdates.InitVars
            End If
        End If
        Me.tabledtAuditTrail = CType(MyBase.Tables("dtAuditTrail"),dtAuditTrailDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtAuditTrail) Is Nothing) Then
                Me.tabledtAuditTrail.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsDashBoard"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsDashBoard.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabledtCCVR = New dtCCVRDataTable()
        MyBase.Tables.Add(Me.tabledtCCVR)
        Me.tabledtStaffUpdates = New dtStaffUpdatesDataTable()
        MyBase.Tables.Add(Me.tabledtStaffUpdates)
        Me.tabledtSafeCCVR = New dtSafeCCVRDataTable()
        MyBase.Tables.Add(Me.tabledtSafeCCVR)
        Me.tabledtOperationStaff = New dtOperationStaffDataTable()
        MyBase.Tables.Add(Me.tabledtOperationStaff)
        Me.tabledtImportClients = New dtImportClientsDataTable()
        MyBase.Tables.Add(Me.tabledtImportClients)
        Me.tabledtOperationStaffYear = New dtOperationStaffYearDataTable()
        MyBase.Tables.Add(Me.tabledtOperationStaffYear)
        Me.tabledtShiplineStaff = New dtShiplineStaffDataTable()
        MyBase.Tables.Add(Me.tabledtShiplineStaff)
        Me.tabledtCCVRToCleared = New dtCCVRToClearedDataTable()
        MyBase.Tables.Add(Me.tabledtCCVRToCleared)
        Me.tabledtShortages = New dtShortagesDataTable()
        MyBase.Tables.Add(Me.tabledtShortages)
        Me.tabledtOperationStaffPeriod = New dtOperationStaffPeriodDataTable()
        MyBase.Tables.Add(Me.tabledtOperationStaffPeriod)
        Me.tabledtLineStaffPeriod = New dtLineStaffPeriodDataTable()
        MyBase.Tables.Add(Me.tabledtLineStaffPeriod)
        Me.tabledtStaffPeriodicUpdates = New dtStaffPeriodicUpdatesDataTable()
        MyBase.Tables.Add(Me.tabledtStaffPeriodicUpdates)
        Me.tabledtAuditTrail = New dtAuditTrailDataTable()
        MyBase.Tables.Add(Me.tabledtAuditTrail)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtCCVR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtStaffUpdates() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtSafeCCVR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtOperationStaff() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtImportClients() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtOperationStaffYear() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtShiplineStaff() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtCCVRToCleared() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtShortages() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtOperationStaffPeriod() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtLineStaffPeriod() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtStaffPeriodicUpdates() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtAuditTrail() As Boolean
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
