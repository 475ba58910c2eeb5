'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsNorrarix"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsNorrarix
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Backing store for the SchemaSerializationMode override, starting at IncludeSchema, so a new
    ''' instance carries its schema with its data unless a caller changes it; Clone copies this
    ''' value to the copy.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        ' The order is BeginInit, then InitClass, then the handlers, then EndInit, so the table
        ' and relation setup in InitClass runs inside one initialization bracket and raises no
        ' SchemaChanged calls; the handlers only see schema edits made after construction.
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One delegate serves both collections, so adding or removing a table or a relation after
        ' construction routes to the same SchemaChanged method.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Rebuilds the typed set from a SerializationInfo. There are three paths: binary form, XML
    ''' with the schema embedded (IncludeSchema), or XML without it (ExcludeSchema). Each path ends
    ''' with the SchemaChanged handlers attached, and none of them calls InitClass.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false tells the base DataSet not to build the schema or load data itself,
        ' because this constructor does that below in its own way for each path.
        MyBase.New(info, context, false)
        ' For binary-serialized input the base constructor has already handled the content, so
        ' only InitVars(False) and the handlers are needed, and the early Return skips the
        ' XmlSchema lookup below.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' SerializationInfo.GetValue throws if no "XmlSchema" entry exists, so XML-form data
        ' without that entry fails here before any table is built.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the schema text is parsed into a scratch DataSet first, so each known
        ' table can be wrapped in its typed class before any data arrives. If the schema holds
        ' dtPickUp but not dtFreeHand, only a dtPickUpDataTable is added and the dtFreeHand
        ' property stays without a table. A table whose name matches none of the checks is added
        ' later by Merge as a plain DataTable.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' The scratch DataSet holds only the parsed schema. Its tables serve as templates for
            ' the typed constructors and as the source for Merge.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Each name is tested before wrapping because ds.Tables(name) returns Nothing for an
            ' absent table, and passing Nothing to a typed constructor would not give a usable
            ' table.
            If (Not (ds.Tables("dtTtransManifest")) Is Nothing) Then
                MyBase.Tables.Add(New dtTtransManifestDataTable(ds.Tables("dtTtransManifest")))
            End If
            If (Not (ds.Tables("dtFreeHand")) Is Nothing) Then
                MyBase.Tables.Add(New dtFreeHandDataTable(ds.Tables("dtFreeHand")))
            End If
            If (Not (ds.Tables("dtPickUp")) Is Nothing) Then
                MyBase.Tables.Add(New dtPickUpDataTable(ds.Tables("dtPickUp")))
            End If
            If (Not (ds.Tables("dtConsoReports")) Is Nothing) Then
                MyBase.Tables.Add(New dtConsoReportsDataTable(ds.Tables("dtConsoReports")))
            End If
            If (Not (ds.Tables("dtPendingExport")) Is Nothing) Then
                MyBase.Tables.Add(New dtPendingExportDataTable(ds.Tables("dtPendingExport")))
            End If
            If (Not (ds.Tables("dtExportShipped")) Is Nothing) Then
                MyBase.Tables.Add(New dtExportShippedDataTable(ds.Tables("dtExportShipped")))
            End If
            If (Not (ds.Tables("dtPendingExportSummary")) Is Nothing) Then
                MyBase.Tables.Add(New dtPendingExportSummaryDataTable(ds.Tables("dtPendingExportSummary")))
            End If
            If (Not (ds.Tables("dtDriverAllowance")) Is Nothing) Then
                MyBase.Tables.Add(New dtDriverAllowanceDataTable(ds.Tables("dtDriverAllowance")))
            End If
            If (Not (ds.Tables("dtShippedSummary")) Is Nothing) Then
                MyBase.Tables.Add(New dtShippedSummaryDataTable(ds.Tables("dtShippedSummary")))
            End If
            ' Name lookups on the scratch set follow its CaseSensitive setting, so the casing of
            ' these literals must match the schema's table names.
            If (Not (ds.Tables("dtDriverAllowanceRequests")) Is Nothing) Then
                MyBase.Tables.Add(New dtDriverAllowanceRequestsDataTable(ds.Tables("dtDriverAllowanceRequests")))
            End If
            If (Not (ds.Tables("dtConsoReportsSum")) Is Nothing) Then
                MyBase.Tables.Add(New dtConsoReportsSumDataTable(ds.Tables("dtConsoReportsSum")))
            End If
            If (Not (ds.Tables("dtExportByLogDate")) Is Nothing) Then
                MyBase.Tables.Add(New dtExportByLogDateDataTable(ds.Tables("dtExportByLogDate")))
            End If
            If (Not (ds.Tables("dtExportSummary")) Is Nothing) Then
                MyBase.Tables.Add(New dtExportSummaryDataTable(ds.Tables("dtExportSummary")))
            End If
            If (Not (ds.Tables("dtValidatedFiles")) Is Nothing) Then
                MyBase.Tables.Add(New dtValidatedFilesDataTable(ds.Tables("dtValidatedFiles")))
            End If
            If (Not (ds.Tables("dtConsoCleared")) Is Nothing) Then
                MyBase.Tables.Add(New dtConsoClearedDataTable(ds.Tables("dtConsoCleared")))
            End If
            If (Not (ds.Tables("dtValidatedFilesExport")) Is Nothing) Then
                MyBase.Tables.Add(New dtValidatedFilesExportDataTable(ds.Tables("dtValidatedFilesExport")))
            End If
            If (Not (ds.Tables("dtConsoReportsLeads")) Is Nothing) Then
                MyBase.Tables.Add(New dtConsoReportsLeadsDataTable(ds.Tables("dtConsoReportsLeads")))
            End If
            If (Not (ds.Tables("dtPostEntries")) Is Nothing) Then
                MyBase.Tables.Add(New dtPostEntriesDataTable(ds.Tables("dtPostEntries")))
            End If
            If (Not (ds.Tables("dtExportLogDateSummary")) Is Nothing) Then
                MyBase.Tables.Add(New dtExportLogDateSummaryDataTable(ds.Tables("dtExportLogDateSummary")))
            End If
            If (Not (ds.Tables("dtExportLogDateSummaryClient")) Is Nothing) Then
                MyBase.Tables.Add(New dtExportLogDateSummaryClientDataTable(ds.Tables("dtExportLogDateSummaryClient")))
            End If
            ' The set-level settings are copied from the parsed schema before Merge. CaseSensitive
            ' and EnforceConstraints then already apply while rows and constraints are merged.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge runs after the typed tables are added, so it matches the scratch tables by
            ' name into the typed instances instead of creating new ones. MissingSchemaAction.Add
            ' brings over any tables, columns or relations that the typed set does not yet hold,
            ' and preserveChanges False lets the incoming values win.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars runs only after Merge, so the cached typed fields point at the final tables
            ' in this instance.
            Me.InitVars
        Else
            ' With ExcludeSchema the schema text is read straight into this instance. No typed
            ' wrapping happens on this path, and no InitVars call follows here.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Rows are loaded from the serialization stream only after the schema exists on both XML
        ' paths, because GetSerializationData needs tables and columns to receive the data.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, so the table additions, Merge and data load above raise
        ' no SchemaChanged calls during deserialization.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached typed field instead of searching Tables by name on each call. The field
    ''' is refreshed by InitVars, which the deserialization paths, Clone and ReadXmlSerializable
    ''' call after they replace tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtTtransManifest() As dtTtransManifestDataTable
        Get
            ' Tables removed or replaced through the Tables collection leave this field unchanged
            ' until InitVars runs again.
            Return Me.tabledtTtransManifest
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtFreeHand() As dtFreeHandDataTable
        Get
            Return Me.tabledtFreeHand
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtPickUp() As dtPickUpDataTable
        Get
            Return Me.tabledtPickUp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtConsoReports() As dtConsoReportsDataTable
        Get
            Return Me.tabledtConsoReports
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtPendingExport() As dtPendingExportDataTable
        Get
            Return Me.tabledtPendingExport
        End Get
    End Property
    
    ''' <summary>
    ''' Like the other typed accessors, this one is hidden from the property browser, while its
    ''' Content visibility lets a designer persist the table's contents rather than the reference.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtExportShipped() As dtExportShippedDataTable
        Get
            Return Me.tabledtExportShipped
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtPendingExportSummary() As dtPendingExportSummaryDataTable
        Get
            Return Me.tabledtPendingExportSummary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDriverAllowance() As dtDriverAllowanceDataTable
        Get
            Return Me.tabledtDriverAllowance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtShippedSummary() As dtShippedSummaryDataTable
        Get
            Return Me.tabledtShippedSummary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDriverAllowanceRequests() As dtDriverAllowanceRequestsDataTable
        Get
            Return Me.tabledtDriverAllowanceRequests
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtConsoReportsSum() As dtConsoReportsSumDataTable
        Get
            Return Me.tabledtConsoReportsSum
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtExportByLogDate() As dtExportByLogDateDataTable
        Get
            Return Me.tabledtExportByLogDate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtExportSummary() As dtExportSummaryDataTable
        Get
            Return Me.tabledtExportSummary
        End Get
    End Property
    
    ''' <summary>
    ''' The returned table can be Nothing after deserialization if the incoming schema had no table
    ''' by this name, because the typed wrap above is skipped.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtValidatedFiles() As dtValidatedFilesDataTable
        Get
            Return Me.tabledtValidatedFiles
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtConsoCleared() As dtConsoClearedDataTable
        Get
            Return Me.tabledtConsoCleared
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtValidatedFilesExport() As dtValidatedFilesExportDataTable
        Get
            Return Me.tabledtValidatedFilesExport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtConsoReportsLeads() As dtConsoReportsLeadsDataTable
        Get
            Return Me.tabledtConsoReportsLeads
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtPostEntries() As dtPostEntriesDataTable
        Get
            Return Me.tabledtPostEntries
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtExportLogDateSummary() As dtExportLogDateSummaryDataTable
        Get
            Return Me.tabledtExportLogDateSummary
        End Get
    End Property
    
    ''' <summary>
    ''' Hidden from browsing like its siblings. Code that reads rows through this property after a
    ''' schema change should make sure InitVars has run.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtExportLogDateSummaryClient() As dtExportLogDateSummaryClientDataTable
        Get
            Return Me.tabledtExportLogDateSummaryClient
        End Get
    End Property
    
    ''' <summary>
    ''' Overridden with a local backing field so the mode is kept per instance. Clone copies it, and
    ''' Browsable(True) with Visible serialization lets the designer show and persist it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            ' Storing the value only affects later serialization. Data already in the set is not
            ' changed.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows the base Tables only to mark it Hidden for designer serialization. It returns the
    ''' same collection, so additions and removals through it still raise CollectionChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Like Tables, this returns the base collection unchanged and only hides it from designer
    ''' serialization.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Rebuilds the typed structure with the same BeginInit, InitClass and EndInit bracket as the
    ''' public constructor. Unlike that constructor, it attaches no SchemaChanged handlers.
    ''' </summary>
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
        ' The base Clone copies structure but not data, and it creates the copy as this same type,
        ' so the cast to dsNorrarix holds.
        Dim cln As dsNorrarix = CType(MyBase.Clone,dsNorrarix)
        ' InitVars is called on the clone so its typed fields are refreshed from the clone's own
        ' Tables collection.
        cln.InitVars
        ' The mode is copied explicitly because it lives in a field of this type rather than in
        ' the schema the base Clone copies.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the designer from writing Tables out. The structure is rebuilt
        ' from InitClass at run time instead.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same reason as ShouldSerializeTables, applied to relations.
        Return false
    End Function
    
    ''' <summary>
    ''' Reads this set from XML, choosing the path from the serialization mode found in the reader.
    ''' IncludeSchema rebuilds the typed tables from the embedded schema and data. Otherwise the XML
    ''' is read straight into the existing structure.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' The mode comes from the XML itself, not from this instance's SchemaSerializationMode
        ' field, so a document written with an embedded schema always takes the rebuild path.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops the current tables and relations first, because DataTableCollection.Add
            ' throws on a duplicate table name and each typed table below reuses its existing
            ' name.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Unlike the serialization constructor, which parses schema text alone, ReadXml here
            ' loads schema and rows together into the scratch set. The later Merge then carries
            ' the rows across.
            ds.ReadXml(reader)
            ' Each known name is wrapped only if present. With XML holding dtConsoReports and
            ' dtPostEntries, just those two typed tables are added, and any other tables in the
            ' document arrive later through Merge as plain DataTables.
            If (Not (ds.Tables("dtTtransManifest")) Is Nothing) Then
                MyBase.Tables.Add(New dtTtransManifestDataTable(ds.Tables("dtTtransManifest")))
            End If
            If (Not (ds.Tables("dtFreeHand")) Is Nothing) Then
                MyBase.Tables.Add(New dtFreeHandDataTable(ds.Tables("dtFreeHand")))
            End If
            If (Not (ds.Tables("dtPickUp")) Is Nothing) Then
                MyBase.Tables.Add(New dtPickUpDataTable(ds.Tables("dtPickUp")))
            End If
            If (Not (ds.Tables("dtConsoReports")) Is Nothing) Then
                MyBase.Tables.Add(New dtConsoReportsDataTable(ds.Tables("dtConsoReports")))
            End If
            If (Not (ds.Tables("dtPendingExport")) Is Nothing) Then
                MyBase.Tables.Add(New dtPendingExportDataTable(ds.Tables("dtPendingExport")))
            End If
            If (Not (ds.Tables("dtExportShipped")) Is Nothing) Then
                MyBase.Tables.Add(New dtExportShippedDataTable(ds.Tables("dtExportShipped")))
            End If
            If (Not (ds.Tables("dtPendingExportSummary")) Is Nothing) Then
                MyBase.Tables.Add(New dtPendingExportSummaryDataTable(ds.Tables("dtPendingExportSummary")))
            End If
            If (Not (ds.Tables("dtDriverAllowance")) Is Nothing) Then
                MyBase.Tables.Add(New dtDriverAllowanceDataTable(ds.Tables("dtDriverAllowance")))
            End If
            If (Not (ds.Tables("dtShippedSummary")) Is Nothing) Then
                MyBase.Tables.Add(New dtShippedSummaryDataTable(ds.Tables("dtShippedSummary")))
            End If
            If (Not (ds.Tables("dtDriverAllowanceRequests")) Is Nothing) Then
                MyBase.Tables.Add(New dtDriverAllowanceRequestsDataTable(ds.Tables("dtDriverAllowanceRequests")))
            End If
            If (Not (ds.Tables("dtConsoReportsSum")) Is Nothing) Then
                MyBase.Tables.Add(New dtConsoReportsSumDataTable(ds.Tables("dtConsoReportsSum")))
            End If
            If (Not (ds.Tables("dtExportByLogDate")) Is Nothing) Then
                MyBase.Tables.Add(New dtExportByLogDateDataTable(ds.Tables("dtExportByLogDate")))
            End If
            If (Not (ds.Tables("dtExportSummary")) Is Nothing) Then
                MyBase.Tables.Add(New dtExportSummaryDataTable(ds.Tables("dtExportSummary")))
            End If
            If (Not (ds.Tables("dtValidatedFiles")) Is Nothing) Then
                MyBase.Tables.Add(New dtValidatedFilesDataTable(ds.Tables("dtValidatedFiles")))
            End If
            If (Not (ds.Tables("dtConsoCleared")) Is Nothing) Then
                MyBase.Tables.Add(New dtConsoClearedDataTable(ds.Tables("dtConsoCleared")))
            End If
            If (Not (ds.Tables("dtValidatedFilesExport")) Is Nothing) Then
                MyBase.Tables.Add(New dtValidatedFilesExportDataTable(ds.Tables("dtValidatedFilesExport")))
            End If
            If (Not (ds.Tables("dtConsoReportsLeads")) Is Nothing) Then
                MyBase.Tables.Add(New dtConsoReportsLeadsDataTable(ds.Tables("dtConsoReportsLeads")))
            End If
            If (Not (ds.Tables("dtPostEntries")) Is Nothing) Then
                MyBase.Tables.Add(New dtPostEntriesDataTable(ds.Tables("dtPostEntries")))
            End If
            If (Not (ds.Tables("dtExportLogDateSummary")) Is Nothing) Then
                MyBase.Tables.Add(New dtExportLogDateSummaryDataTable(ds.Tables("dtExportLogDateSummary")))
            End If
            If (Not (ds.Tables("dtExportLogDateSummaryClient")) Is Nothing) Then
                MyBase.Tables.Add(New dtExportLogDateSummaryClientDataTable(ds.Tables("dtExportLogDateSummaryClient")))
            End If
            ' The set-level settings come from the scratch set before Merge, matching the order in
            ' the serialization constructor.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge fills the typed tables added above by matching names, and
            ' MissingSchemaAction.Add adds any structure the document has that those tables lack.
            ' Since every table was cleared by Reset, the result holds only the document's rows.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' The typed fields were cleared by Reset and then replaced, so InitVars must run
            ' before any typed property is read.
            Me.InitVars
        Else
            ' Without an embedded schema the XML is read into the existing typed tables. Elements
            ' that match no table or column follow ReadXml's default schema inference.
            Me.ReadXml(reader)
            ' InitVars runs here as well, so the typed fields match whatever tables ReadXml left
            ' in place.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the XmlSchema for this set by writing its schema into memory and parsing it back.
    ''' XML serialization uses this, so the published schema always reflects the tables present at
    ''' call time.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' A MemoryStream lets writing and reading share one buffer without touching disk.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        ' Passing Nothing as the encoding makes XmlTextWriter write UTF-8 with no encoding
        ' attribute in the declaration.
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The write leaves the stream at its end, so the position is reset to 0 and the reader
        ' starts at the first byte of the schema.
        stream.Position = 0
        ' XmlSchema.Read with a Nothing validation handler throws on a schema error rather than
        ' reporting it.
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Overload with no arguments used after tables are rebuilt. It forwards True, while the binary
    ''' deserialization path calls the Boolean form with False directly.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
