'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsHr"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsHr
    Inherits Global.System.Data.DataSet
    
    Private tabledtLeaveTimeTable As dtLeaveTimeTableDataTable
    
    Private tabledtLeaveTaken As dtLeaveTakenDataTable
    
    Private tabledtLeaveNotTaken As dtLeaveNotTakenDataTable
    
    Private tabledtEmployeesOnLeave As dtEmployeesOnLeaveDataTable
    
    Private tabledtEmployeesGoingOnLeave As dtEmployeesGoingOnLeaveDataTable
    
    Private tabledtEmployeeDetails As dtEmployeeDetailsDataTable
    
    Private tabledtProfessionalQualifications As dtProfessionalQualificationsDataTable
    
    Private tabledtEducation As dtEducationDataTable
    
    Private tabledtEmployeesOnLeave1 As dtEmployeesOnLeave1DataTable
    
    Private tabledtLeaveNotTaken1 As dtLeaveNotTaken1DataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("dtLeaveTimeTable")) Is Nothing) Then
                MyBase.Tables.Add(New dtLeaveTimeTableDataTable(ds.Tables("dtLeaveTimeTable")))
            End If
            If (Not (ds.Tables("dtLeaveTaken")) Is Nothing) Then
                MyBase.Tables.Add(New dtLeaveTakenDataTable(ds.Tables("dtLeaveTaken")))
            End If
            If (Not (ds.Tables("dtLeaveNotTaken")) Is Nothing) Then
                MyBase.Tables.Add(New dtLeaveNotTakenDataTable(ds.Tables("dtLeaveNotTaken")))
            End If
            If (Not (ds.Tables("dtEmployeesOnLeave")) Is Nothing) Then
                MyBase.Tables.Add(New dtEmployeesOnLeaveDataTable(ds.Tables("dtEmployeesOnLeave")))
            End If
            If (Not (ds.Tables("dtEmployeesGoingOnLeave")) Is Nothing) Then
                MyBase.Tables.Add(New dtEmployeesGoingOnLeaveDataTable(ds.Tables("dtEmployeesGoingOnLeave")))
            End If
            If (Not (ds.Tables("dtEmployeeDetails")) Is Nothing) Then
                MyBase.Tables.Add(New dtEmployeeDetailsDataTable(ds.Tables("dtEmployeeDetails")))
            End If
            If (Not (ds.Tables("dtProfessionalQualifications")) Is Nothing) Then
                MyBase.Tables.Add(New dtProfessionalQualificationsDataTable(ds.Tables("dtProfessionalQualifications")))
            End If
            If (Not (ds.Tables("dtEducation")) Is Nothing) Then
                MyBase.Tables.Add(New dtEducationDataTable(ds.Tables("dtEducation")))
            End If
            If (Not (ds.Tables("dtEmployeesOnLeave1")) Is Nothing) Then
                MyBase.Tables.Add(New dtEmployeesOnLeave1DataTable(ds.Tables("dtEmployeesOnLeave1")))
            End If
            If (Not (ds.Tables("dtLeaveNotTaken1")) Is Nothing) Then
                MyBase.Tables.Add(New dtLeaveNotTaken1DataTable(ds.Tables("dtLeaveNotTaken1")))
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
    Public ReadOnly Property dtLeaveTimeTable() As dtLeaveTimeTableDataTable
        Get
            Return Me.tabledtLeaveTimeTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtLeaveTaken() As dtLeaveTakenDataTable
        Get
            Return Me.tabledtLeaveTaken
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtLeaveNotTaken() As dtLeaveNotTakenDataTable
        Get
            Return Me.tabledtLeaveNotTaken
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtEmployeesOnLeave() As dtEmployeesOnLeaveDataTable
        Get
            Return Me.tabledtEmployeesOnLeave
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtEmployeesGoingOnLeave() As dtEmployeesGoingOnLeaveDataTable
        Get
            Return Me.tabledtEmployeesGoingOnLeave
        End Get
    End Property
    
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
    Public ReadOnly Property dtProfessionalQualifications() As dtProfessionalQualificationsDataTable
        Get
            Return Me.tabledtProfessionalQualifications
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtEducation() As dtEducationDataTable
        Get
            Return Me.tabledtEducation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtEmployeesOnLeave1() As dtEmployeesOnLeave1DataTable
        Get
            Return Me.tabledtEmployeesOnLeave1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtLeaveNotTaken1() As dtLeaveNotTaken1DataTable
        Get
            Return Me.tabledtLeaveNotTaken1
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
        Dim cln As dsHr = CType(MyBase.Clone,dsHr)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("dtLeaveTimeTable")) Is Nothing) Then
                MyBase.Tables.Add(New dtLeaveTimeTableDataTable(ds.Tables("dtLeaveTimeTable")))
            End If
            If (Not (ds.Tables("dtLeaveTaken")) Is Nothing) Then
                MyBase.Tables.Add(New dtLeaveTakenDataTable(ds.Tables("dtLeaveTaken")))
            End If
            If (Not (ds.Tables("dtLeaveNotTaken")) Is Nothing) Then
                MyBase.Tables.Add(New dtLeaveNotTakenDataTable(ds.Tables("dtLeaveNotTaken")))
            End If
            If (Not (ds.Tables("dtEmployeesOnLeave")) Is Nothing) Then
                MyBase.Tables.Add(New dtEmployeesOnLeaveDataTable(ds.Tables("dtEmployeesOnLeave")))
            End If
            If (Not (ds.Tables("dtEmployeesGoingOnLeave")) Is Nothing) Then
                MyBase.Tables.Add(New dtEmployeesGoingOnLeaveDataTable(ds.Tables("dtEmployeesGoingOnLeave")))
            End If
            If (Not (ds.Tables("dtEmployeeDetails")) Is Nothing) Then
                MyBase.Tables.Add(New dtEmployeeDetailsDataTable(ds.Tables("dtEmployeeDetails")))
            End If
            If (Not (ds.Tables("dtProfessionalQualifications")) Is Nothing) Then
                MyBase.Tables.Add(New dtProfessionalQualificationsDataTable(ds.Tables("dtProfessionalQualifications")))
            End If
            If (Not (ds.Tables("dtEducation")) Is Nothing) Then
                MyBase.Tables.Add(New dtEducationDataTable(ds.Tables("dtEducation")))
            End If
            If (Not (ds.Tables("dtEmployeesOnLeave1")) Is Nothing) Then
                MyBase.Tables.Add(New dtEmployeesOnLeave1DataTable(ds.Tables("dtEmployeesOnLeave1")))
            End If
            If (Not (ds.Tables("dtLeaveNotTaken1")) Is Nothing) Then
                MyBase.Tables.Add(New dtLeaveNotTaken1DataTable(ds.Tables("dtLeaveNotTaken1")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tabledtLeaveTimeTable = CType(MyBase.Tables("dtLeaveTimeTable"),dtLeaveTimeTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtLeaveTimeTable) Is Nothing) Then
                Me.tabledtLeaveTimeTable.InitVars
            End If
        End If
        Me.tabledtLeaveTaken = CType(MyBase.Tables("dtLeaveTaken"),dtLeaveTakenDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtLeaveTaken) Is Nothing) Then
                Me.tabledtLeaveTaken.InitVars
            End If
        End If
        Me.tabledtLeaveNotTaken = CType(MyBase.Tables("dtLeaveNotTaken"),dtLeaveNotTakenDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtLeaveNotTaken) Is Nothing) Then
                Me.tabledtLeaveNotTaken.InitVars
            End If
        End If
        Me.tabledtEmployeesOnLeave = CType(MyBase.Tables("dtEmployeesOnLeave"),dtEmployeesOnLeaveDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtEmployeesOnLeave) Is Nothing) Then
                Me.tabledtEmployeesOnLeave.InitVars
            End If
        End If
        Me.tabledtEmployeesGoingOnLeave = CType(MyBase.Tables("dtEmployeesGoingOnLeave"),dtEmployeesGoingOnLeaveDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtEmployeesGoingOnLeave) Is Nothing) Then
                Me.tabledtEmployeesGoingOnLeave.InitVars
            End If
        End If
        Me.tabledtEmployeeDetails = CType(MyBase.Tables("dtEmployeeDetails"),dtEmployeeDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtEmployeeDetails) Is Nothing) Then
                Me.tabledtEmployeeDetails.InitVars
            End If
        End If
        Me.tabledtProfessionalQualifications = CType(MyBase.Tables("dtProfessionalQualifications"),dtProfessionalQualificationsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtProfessionalQualifications) Is Nothing) Then
                Me.tabledtProfessionalQualifications.InitVars
            End If
        End If
        Me.tabledtEducation = CType(MyBase.Tables("dtEducation"),dtEducationDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtEducation) Is Nothing) Then
                Me.tabledtEducation.InitVars
            End If
        End If
        Me.tabledtEmployeesOnLeave1 = CType(MyBase.Tables("dtEmployeesOnLeave1"),dtEmployeesOnLeave1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtEmployeesOnLeave1) Is Nothing) Then
                Me.tabledtEmployeesOnLeave1.InitVars
            End If
        End If
        Me.tabledtLeaveNotTaken1 = CType(MyBase.Tables("dtLeaveNotTaken1"),dtLeaveNotTaken1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtLeaveNotTaken1) Is Nothing) Then
                Me.tabledtLeaveNotTaken1.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsHr"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsHr.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabledtLeaveTimeTable = New dtLeaveTimeTableDataTable
        MyBase.Tables.Add(Me.tabledtLeaveTimeTable)
        Me.tabledtLeaveTaken = New dtLeaveTakenDataTable
        MyBase.Tables.Add(Me.tabledtLeaveTaken)
        Me.tabledtLeaveNotTaken = New dtLeaveNotTakenDataTable
        MyBase.Tables.Add(Me.tabledtLeaveNotTaken)
        Me.tabledtEmployeesOnLeave = New dtEmployeesOnLeaveDataTable
        MyBase.Tables.Add(Me.tabledtEmployeesOnLeave)
        Me.tabledtEmployeesGoingOnLeave = New dtEmployeesGoingOnLeaveDataTable
        MyBase.Tables.Add(Me.tabledtEmployeesGoingOnLeave)
        Me.tabledtEmployeeDetails = New dtEmployeeDetailsDataTable
        MyBase.Tables.Add(Me.tabledtEmployeeDetails)
        Me.tabledtProfessionalQualifications = New dtProfessionalQualificationsDataTable
        MyBase.Tables.Add(Me.tabledtProfessionalQualifications)
        Me.tabledtEducation = New dtEducationDataTable
        MyBase.Tables.Add(Me.tabledtEducation)
        Me.tabledtEmployeesOnLeave1 = New dtEmployeesOnLeave1DataTable
        MyBase.Tables.Add(Me.tabledtEmployeesOnLeave1)
        Me.tabledtLeaveNotTaken1 = New dtLeaveNotTaken1DataTable
        MyBase.Tables.Add(Me.tabledtLeaveNotTaken1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtLeaveTimeTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtLeaveTaken() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtLeaveNotTaken() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtEmployeesOnLeave() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtEmployeesGoingOnLeave() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtEmployeeDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtProfessionalQualifications() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtEducation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtEmployeesOnLeave1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtLeaveNotTaken1() As Boolean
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
        Dim ds As dsHr = New dsHr
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class dtLeaveTimeTableDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtLeaveTimeTableRow)
        
        Private columnEmployeeID As Global.System.Data.DataColumn
        
        Private columnemployeename As Global.System.Data.DataColumn
        
        Private columnEmployeeMiddleName As Global.System.Data.DataColumn
        
        Private columnemployeeLastName As Global.System.Data.DataColumn
        
        Private columnMonthID As Global.System.Data.DataColumn
        
        Private columnYear As Global.System.Data.DataColumn
        
        Private columnDays As Global.System.Data.DataColumn
        
        Private columndeptname As Global.System.Data.DataColumn
        
        Private columnNoOfDays As Global.System.Data.DataColumn
        
        Private columnLeaveType As Global.System.Data.DataColumn
        
        Private columnLeaveDate As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnExcuseType As Global.System.Data.DataColumn
        
        Private columnDateResumed As Global.System.Data.DataColumn
        
        Private columnLeaveEnd As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtLeaveTimeTable"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmployeeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeID
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtLeaveTimeTableRowChanging As dtLeaveTimeTableRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtLeaveTimeTableRowChanged As dtLeaveTimeTableRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtLeaveTimeTableRowDeleting As dtLeaveTimeTableRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtLeaveTimeTableRowDeleted As dtLeaveTimeTableRowChangeEventHandler
        
    End Class
    
End Class
