Partial Public Class dsNorrarix
    Inherits Global.System.Data.DataSet
    
    Private tabledtTtransManifest As dtTtransManifestDataTable
    
    Private tabledtFreeHand As dtFreeHandDataTable
    
    Private tabledtPickUp As dtPickUpDataTable
    
    Private tabledtConsoReports As dtConsoReportsDataTable
    
    Private tabledtPendingExport As dtPendingExportDataTable
    
    Private tabledtExportShipped As dtExportShippedDataTable
    
    Private tabledtPendingExportSummary As dtPendingExportSummaryDataTable
    
    Private tabledtDriverAllowance As dtDriverAllowanceDataTable
    
    Private tabledtShippedSummary As dtShippedSummaryDataTable
    
    Private tabledtDriverAllowanceRequests As dtDriverAllowanceRequestsDataTable
    
    Private tabledtConsoReportsSum As dtConsoReportsSumDataTable
    
    Private tabledtExportByLogDate As dtExportByLogDateDataTable
    
    Private tabledtExportSummary As dtExportSummaryDataTable
    
    Private tabledtValidatedFiles As dtValidatedFilesDataTable
    
    Private tabledtConsoCleared As dtConsoClearedDataTable
    
    Private tabledtValidatedFilesExport As dtValidatedFilesExportDataTable
    
    Private tabledtConsoReportsLeads As dtConsoReportsLeadsDataTable
    
    Private tabledtPostEntries As dtPostEntriesDataTable
    
    Private tabledtExportLogDateSummary As dtExportLogDateSummaryDataTable
    
    Private tabledtExportLogDateSummaryClient As dtExportLogDateSummaryClientDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabledtTtransManifest = CType(MyBase.Tables("dtTtransManifest"),dtTtransManifestDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTtransManifest) Is Nothing) Then
                Me.tabledtTtransManifest.InitVars
            End If
        End If
        Me.tabledtFreeHand = CType(MyBase.Tables("dtFreeHand"),dtFreeHandDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtFreeHand) Is Nothing) Then
                Me.tabledtFreeHand.InitVars
            End If
        End If
        Me.tabledtPickUp = CType(MyBase.Tables("dtPickUp"),dtPickUpDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPickUp) Is Nothing) Then
                Me.tabledtPickUp.InitVars
            End If
        End If
        Me.tabledtConsoReports = CType(MyBase.Tables("dtConsoReports"),dtConsoReportsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtConsoReports) Is Nothing) Then
                Me.tabledtConsoReports.InitVars
            End If
        End If
        Me.tabledtPendingExport = CType(MyBase.Tables("dtPendingExport"),dtPendingExportDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPendingExport) Is Nothing) Then
                Me.tabledtPendingExport.InitVars
            End If
        End If
        Me.tabledtExportShipped = CType(MyBase.Tables("dtExportShipped"),dtExportShippedDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtExportShipped) Is Nothing) Then
                Me.tabledtExportShipped.InitVars
            End If
        End If
        Me.tabledtPendingExportSummary = CType(MyBase.Tables("dtPendingExportSummary"),dtPendingExportSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPendingExportSummary) Is Nothing) Then
                Me.tabledtPendingExportSummary.InitVars
            End If
        End If
        Me.tabledtDriverAllowance = CType(MyBase.Tables("dtDriverAllowance"),dtDriverAllowanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDriverAllowance) Is Nothing) Then
                Me.tabledtDriverAllowance.InitVars
            End If
        End If
        Me.tabledtShippedSummary = CType(MyBase.Tables("dtShippedSummary"),dtShippedSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtShippedSummary) Is Nothing) Then
                Me.tabledtShippedSummary.InitVars
            End If
        End If
        Me.tabledtDriverAllowanceRequests = CType(MyBase.Tables("dtDriverAllowanceRequests"),dtDriverAllowanceRequestsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDriverAllowanceRequests) Is Nothing) Then
                Me.tabledtDriverAllowanceRequests.InitVars
            End If
        End If
        Me.tabledtConsoReportsSum = CType(MyBase.Tables("dtConsoReportsSum"),dtConsoReportsSumDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtConsoReportsSum) Is Nothing) Then
                Me.tabledtConsoReportsSum.InitVars
            End If
        End If
        Me.tabledtExportByLogDate = CType(MyBase.Tables("dtExportByLogDate"),dtExportByLogDateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtExportByLogDate) Is Nothing) Then
                Me.tabledtExportByLogDate.InitVars
            End If
        End If
        Me.tabledtExportSummary = CType(MyBase.Tables("dtExportSummary"),dtExportSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtExportSummary) Is Nothing) Then
                Me.tabledtExportSummary.InitVars
            End If
        End If
        Me.tabledtValidatedFiles = CType(MyBase.Tables("dtValidatedFiles"),dtValidatedFilesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtValidatedFiles) Is Nothing) Then
                Me.tabledtValidatedFiles.InitVars
            End If
        End If
        Me.tabledtConsoCleared = CType(MyBase.Tables("dtConsoCleared"),dtConsoClearedDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtConsoCleared) Is Nothing) Then
                Me.tabledtConsoCleared.InitVars
            End If
        End If
        Me.tabledtValidatedFilesExport = CType(MyBase.Tables("dtValidatedFilesExport"),dtValidatedFilesExportDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtValidatedFilesExport) Is Nothing) Then
                Me.tabledtValidatedFilesExport.InitVars
            End If
        End If
        Me.tabledtConsoReportsLeads = CType(MyBase.Tables("dtConsoReportsLeads"),dtConsoReportsLeadsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtConsoReportsLeads) Is Nothing) Then
                Me.tabledtConsoReportsLeads.InitVars
            End If
        End If
        Me.tabledtPostEntries = CType(MyBase.Tables("dtPostEntries"),dtPostEntriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPostEntries) Is Nothing) Then
                Me.tabledtPostEntries.InitVars
            End If
        End If
        Me.tabledtExportLogDateSummary = CType(MyBase.Tables("dtExportLogDateSummary"),dtExportLogDateSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtExportLogDateSummary) Is Nothing) Then
                Me.tabledtExportLogDateSummary.InitVars
            End If
        End If
        Me.tabledtExportLogDateSummaryClient = CType(MyBase.Tables("dtExportLogDateSummaryClient"),dtExportLogDateSummaryClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtExportLogDateSummaryClient) Is Nothing) Then
                Me.tabledtExportLogDateSummaryClient.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsNorrarix"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsNorrarix.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabledtTtransManifest = New dtTtransManifestDataTable()
        MyBase.Tables.Add(Me.tabledtTtransManifest)
        Me.tabledtFreeHand = New dtFreeHandDataTable()
        MyBase.Tables.Add(Me.tabledtFreeHand)
        Me.tabledtPickUp = New dtPickUpDataTable()
        MyBase.Tables.Add(Me.tabledtPickUp)
        Me.tabledtConsoReports = New dtConsoReportsDataTable()
        MyBase.Tables.Add(Me.tabledtConsoReports)
        Me.tabledtPendingExport = New dtPendingExportDataTable()
        MyBase.Tables.Add(Me.tabledtPendingExport)
        Me.tabledtExportShipped = New dtExportShippedDataTable()
        MyBase.Tables.Add(Me.tabledtExportShipped)
        Me.tabledtPendingExportSummary = New dtPendingExportSummaryDataTable()
        MyBase.Tables.Add(Me.tabledtPendingExportSummary)
        Me.tabledtDriverAllowance = New dtDriverAllowanceDataTable()
        MyBase.Tables.Add(Me.tabledtDriverAllowance)
        Me.tabledtShippedSummary = New dtShippedSummaryDataTable()
        MyBase.Tables.Add(Me.tabledtShippedSummary)
        Me.tabledtDriverAllowanceRequests = New dtDriverAllowanceRequestsDataTable()
        MyBase.Tables.Add(Me.tabledtDriverAllowanceRequests)
        Me.tabledtConsoReportsSum = New dtConsoReportsSumDataTable()
        MyBase.Tables.Add(Me.tabledtConsoReportsSum)
        Me.tabledtExportByLogDate = New dtExportByLogDateDataTable()
        MyBase.Tables.Add(Me.tabledtExportByLogDate)
        Me.tabledtExportSummary = New dtExportSummaryDataTable()
        MyBase.Tables.Add(Me.tabledtExportSummary)
        Me.tabledtValidatedFiles = New dtValidatedFilesDataTable()
        MyBase.Tables.Add(Me.tabledtValidatedFiles)
        Me.tabledtConsoCleared = New dtConsoClearedDataTable()
        MyBase.Tables.Add(Me.tabledtConsoCleared)
        Me.tabledtValidatedFilesExport = New dtValidatedFilesExportDataTable()
        MyBase.Tables.Add(Me.tabledtValidatedFilesExport)
        Me.tabledtConsoReportsLeads = New dtConsoReportsLeadsDataTable()
        MyBase.Tables.Add(Me.tabledtConsoReportsLeads)
        Me.tabledtPostEntries = New dtPostEntriesDataTable()
        MyBase.Tables.Add(Me.tabledtPostEntries)
        Me.tabledtExportLogDateSummary = New dtExportLogDateSummaryDataTable()
        MyBase.Tables.Add(Me.tabledtExportLogDateSummary)
        Me.tabledtExportLogDateSummaryClient = New dtExportLogDateSummaryClientDataTable()
        MyBase.Tables.Add(Me.tabledtExportLogDateSummaryClient)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtTtransManifest() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtFreeHand() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtPickUp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtConsoReports() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtPendingExport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtExportShipped() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtPendingExportSummary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtDriverAllowance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtShippedSummary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtDriverAllowanceRequests() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtConsoReportsSum() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtExportByLogDate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtExportSummary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtValidatedFiles() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtConsoCleared() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtValidatedFilesExport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtConsoReportsLeads() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtPostEntries() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtExportLogDateSummary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtExportLogDateSummaryClient() As Boolean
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
        Dim ds As dsNorrarix = New dsNorrarix()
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
    Partial Public Class dtTtransManifestDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtTtransManifestRow)
        
        Private columnBilloflading As Global.System.Data.DataColumn
        
        Private columnContainerMix As Global.System.Data.DataColumn
        
        Private columnETA As Global.System.Data.DataColumn
        
        Private columnFreightTerms As Global.System.Data.DataColumn
        
        Private columnWeight As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnnoofpkgs As Global.System.Data.DataColumn
        
        Private columnSealNumber As Global.System.Data.DataColumn
        
        Private columncontainernumber As Global.System.Data.DataColumn
        
        Private columnclientcountry As Global.System.Data.DataColumn
        
        Private columnclientcity As Global.System.Data.DataColumn
        
        Private columnclientaddress As Global.System.Data.DataColumn
        
        Private columnclientname As Global.System.Data.DataColumn
        
        Private columnshippercountry As Global.System.Data.DataColumn
        
        Private columnshippercity As Global.System.Data.DataColumn
        
        Private columnshipperaddress As Global.System.Data.DataColumn
        
        Private columnshipper As Global.System.Data.DataColumn
        
        Private columnGrossweight As Global.System.Data.DataColumn
        
        Private columnvoyage As Global.System.Data.DataColumn
        
        Private columnvesselname As Global.System.Data.DataColumn
        
        Private columnHouseBillOfLading As Global.System.Data.DataColumn
        
        Private columnVolume As Global.System.Data.DataColumn
        
        Private columnItemDescription As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtTtransManifest"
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
        Public ReadOnly Property BillofladingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBilloflading
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContainerMixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContainerMix
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ETAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnETA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FreightTermsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFreightTerms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property noofpkgsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnoofpkgs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SealNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSealNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property containernumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontainernumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property clientcountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclientcountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property clientcityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclientcity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property clientaddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclientaddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property clientnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclientname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property shippercountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshippercountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property shippercityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshippercity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property shipperaddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshipperaddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property shipperColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshipper
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GrossweightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrossweight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property voyageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvoyage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vesselnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvesselname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HouseBillOfLadingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHouseBillOfLading
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VolumeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVolume
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtTtransManifestRow
            Get
                Return CType(Me.Rows(index),dtTtransManifestRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtTtransManifestRowChanging As dtTtransManifestRowChangeEventHandler
        
    End Class
    
End Class
