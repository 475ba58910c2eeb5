Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsTracking"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsTracking
    Inherits Global.System.Data.DataSet
    
    Private tabledtPendingBL As dtPendingBLDataTable
    
    Private tabledtTable As dtTableDataTable
    
    Private tabledtIDFToSubmit As dtIDFToSubmitDataTable
    
    Private tabledtIDFToSubmitted As dtIDFToSubmittedDataTable
    
    Private tabledtFCVRLevel As dtFCVRLevelDataTable
    
    Private tabledtBOELevel As dtBOELevelDataTable
    
    Private tabledtComplianceLevel As dtComplianceLevelDataTable
    
    Private tabledtReleaseLevel As dtReleaseLevelDataTable
    
    Private tabledtReleaseExam As dtReleaseExamDataTable
    
    Private tabledtIDFFCVR As dtIDFFCVRDataTable
    
    Private tabledtForShippingLineRelease As dtForShippingLineReleaseDataTable
    
    Private tabledtAirWayillReport As dtAirWayillReportDataTable
    
    Private tabledtInvoiceTracking As dtInvoiceTrackingDataTable
    
    Private tabledtPendingBLTracking As dtPendingBLTrackingDataTable
    
    Private tabledtDemurragePayments As dtDemurragePaymentsDataTable
    
    Private tabledtBOECoreOffence As dtBOECoreOffenceDataTable
    
    Private tabledtBOEDutyAdvice As dtBOEDutyAdviceDataTable
    
    Private tabledtBOEVehicleTracking As dtBOEVehicleTrackingDataTable
    
    Private tabledtEmployeeOnStandBy As dtEmployeeOnStandByDataTable
    
    Private tabledtSaturdayJobs As dtSaturdayJobsDataTable
    
    Private tabledtShortages As dtShortagesDataTable
    
    Private tabledtTruckTrip As dtTruckTripDataTable
    
    Private tabledtTruckMonthTrip As dtTruckMonthTripDataTable
    
    Private tabledtBOELevel1 As dtBOELevel1DataTable
    
    Private tabledtDeptEmployees As dtDeptEmployeesDataTable
    
    Private tableBLTracking As BLTrackingDataTable
    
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
            If (Not (ds.Tables("dtPendingBL")) Is Nothing) Then
                MyBase.Tables.Add(New dtPendingBLDataTable(ds.Tables("dtPendingBL")))
            End If
            If (Not (ds.Tables("dtTable")) Is Nothing) Then
                MyBase.Tables.Add(New dtTableDataTable(ds.Tables("dtTable")))
            End If
            If (Not (ds.Tables("dtIDFToSubmit")) Is Nothing) Then
                MyBase.Tables.Add(New dtIDFToSubmitDataTable(ds.Tables("dtIDFToSubmit")))
            End If
            If (Not (ds.Tables("dtIDFToSubmitted")) Is Nothing) Then
                MyBase.Tables.Add(New dtIDFToSubmittedDataTable(ds.Tables("dtIDFToSubmitted")))
            End If
            If (Not (ds.Tables("dtFCVRLevel")) Is Nothing) Then
                MyBase.Tables.Add(New dtFCVRLevelDataTable(ds.Tables("dtFCVRLevel")))
            End If
            If (Not (ds.Tables("dtBOELevel")) Is Nothing) Then
                MyBase.Tables.Add(New dtBOELevelDataTable(ds.Tables("dtBOELevel")))
            End If
            If (Not (ds.Tables("dtComplianceLevel")) Is Nothing) Then
                MyBase.Tables.Add(New dtComplianceLevelDataTable(ds.Tables("dtComplianceLevel")))
            End If
            If (Not (ds.Tables("dtReleaseLevel")) Is Nothing) Then
                MyBase.Tables.Add(New dtReleaseLevelDataTable(ds.Tables("dtReleaseLevel")))
            End If
            If (Not (ds.Tables("dtReleaseExam")) Is Nothing) Then
                MyBase.Tables.Add(New dtReleaseExamDataTable(ds.Tables("dtReleaseExam")))
            End If
            If (Not (ds.Tables("dtIDFFCVR")) Is Nothing) Then
                MyBase.Tables.Add(New dtIDFFCVRDataTable(ds.Tables("dtIDFFCVR")))
            End If
            If (Not (ds.Tables("dtForShippingLineRelease")) Is Nothing) Then
                MyBase.Tables.Add(New dtForShippingLineReleaseDataTable(ds.Tables("dtForShippingLineRelease")))
            End If
            If (Not (ds.Tables("dtAirWayillReport")) Is Nothing) Then
                MyBase.Tables.Add(New dtAirWayillReportDataTable(ds.Tables("dtAirWayillReport")))
            End If
            If (Not (ds.Tables("dtInvoiceTracking")) Is Nothing) Then
                MyBase.Tables.Add(New dtInvoiceTrackingDataTable(ds.Tables("dtInvoiceTracking")))
            End If
            If (Not (ds.Tables("dtPendingBLTracking")) Is Nothing) Then
                MyBase.Tables.Add(New dtPendingBLTrackingDataTable(ds.Tables("dtPendingBLTracking")))
            End If
            If (Not (ds.Tables("dtDemurragePayments")) Is Nothing) Then
                MyBase.Tables.Add(New dtDemurragePaymentsDataTable(ds.Tables("dtDemurragePayments")))
            End If
            If (Not (ds.Tables("dtBOECoreOffence")) Is Nothing) Then
                MyBase.Tables.Add(New dtBOECoreOffenceDataTable(ds.Tables("dtBOECoreOffence")))
            End If
            If (Not (ds.Tables("dtBOEDutyAdvice")) Is Nothing) Then
                MyBase.Tables.Add(New dtBOEDutyAdviceDataTable(ds.Tables("dtBOEDutyAdvice")))
            End If
            If (Not (ds.Tables("dtBOEVehicleTracking")) Is Nothing) Then
                MyBase.Tables.Add(New dtBOEVehicleTrackingDataTable(ds.Tables("dtBOEVehicleTracking")))
            End If
            If (Not (ds.Tables("dtEmployeeOnStandBy")) Is Nothing) Then
                MyBase.Tables.Add(New dtEmployeeOnStandByDataTable(ds.Tables("dtEmployeeOnStandBy")))
            End If
            If (Not (ds.Tables("dtSaturdayJobs")) Is Nothing) Then
                MyBase.Tables.Add(New dtSaturdayJobsDataTable(ds.Tables("dtSaturdayJobs")))
            End If
            If (Not (ds.Tables("dtShortages")) Is Nothing) Then
                MyBase.Tables.Add(New dtShortagesDataTable(ds.Tables("dtShortages")))
            End If
            If (Not (ds.Tables("dtTruckTrip")) Is Nothing) Then
                MyBase.Tables.Add(New dtTruckTripDataTable(ds.Tables("dtTruckTrip")))
            End If
            If (Not (ds.Tables("dtTruckMonthTrip")) Is Nothing) Then
                MyBase.Tables.Add(New dtTruckMonthTripDataTable(ds.Tables("dtTruckMonthTrip")))
            End If
            If (Not (ds.Tables("dtBOELevel1")) Is Nothing) Then
                MyBase.Tables.Add(New dtBOELevel1DataTable(ds.Tables("dtBOELevel1")))
            End If
            If (Not (ds.Tables("dtDeptEmployees")) Is Nothing) Then
                MyBase.Tables.Add(New dtDeptEmployeesDataTable(ds.Tables("dtDeptEmployees")))
            End If
            If (Not (ds.Tables("BLTracking")) Is Nothing) Then
                MyBase.Tables.Add(New BLTrackingDataTable(ds.Tables("BLTracking")))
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
    Public ReadOnly Property dtPendingBL() As dtPendingBLDataTable
        Get
            Return Me.tabledtPendingBL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtTable() As dtTableDataTable
        Get
            Return Me.tabledtTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtIDFToSubmit() As dtIDFToSubmitDataTable
        Get
            Return Me.tabledtIDFToSubmit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtIDFToSubmitted() As dtIDFToSubmittedDataTable
        Get
            Return Me.tabledtIDFToSubmitted
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtFCVRLevel() As dtFCVRLevelDataTable
        Get
            Return Me.tabledtFCVRLevel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBOELevel() As dtBOELevelDataTable
        Get
            Return Me.tabledtBOELevel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtComplianceLevel() As dtComplianceLevelDataTable
        Get
            Return Me.tabledtComplianceLevel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtReleaseLevel() As dtReleaseLevelDataTable
        Get
            Return Me.tabledtReleaseLevel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtReleaseExam() As dtReleaseExamDataTable
        Get
            Return Me.tabledtReleaseExam
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtIDFFCVR() As dtIDFFCVRDataTable
        Get
            Return Me.tabledtIDFFCVR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtForShippingLineRelease() As dtForShippingLineReleaseDataTable
        Get
            Return Me.tabledtForShippingLineRelease
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtAirWayillReport() As dtAirWayillReportDataTable
        Get
            Return Me.tabledtAirWayillReport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtInvoiceTracking() As dtInvoiceTrackingDataTable
        Get
            Return Me.tabledtInvoiceTracking
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtPendingBLTracking() As dtPendingBLTrackingDataTable
        Get
            Return Me.tabledtPendingBLTracking
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDemurragePayments() As dtDemurragePaymentsDataTable
        Get
            Return Me.tabledtDemurragePayments
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBOECoreOffence() As dtBOECoreOffenceDataTable
        Get
            Return Me.tabledtBOECoreOffence
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBOEDutyAdvice() As dtBOEDutyAdviceDataTable
        Get
            Return Me.tabledtBOEDutyAdvice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBOEVehicleTracking() As dtBOEVehicleTrackingDataTable
        Get
            Return Me.tabledtBOEVehicleTracking
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtEmployeeOnStandBy() As dtEmployeeOnStandByDataTable
        Get
            Return Me.tabledtEmployeeOnStandBy
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtSaturdayJobs() As dtSaturdayJobsDataTable
        Get
            Return Me.tabledtSaturdayJobs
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
    Public ReadOnly Property dtTruckTrip() As dtTruckTripDataTable
        Get
            Return Me.tabledtTruckTrip
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtTruckMonthTrip() As dtTruckMonthTripDataTable
        Get
            Return Me.tabledtTruckMonthTrip
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBOELevel1() As dtBOELevel1DataTable
        Get
            Return Me.tabledtBOELevel1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDeptEmployees() As dtDeptEmployeesDataTable
        Get
            Return Me.tabledtDeptEmployees
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BLTracking() As BLTrackingDataTable
        Get
            Return Me.tableBLTracking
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
        Dim cln As dsTracking = CType(MyBase.Clone,dsTracking)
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
    
End Class
