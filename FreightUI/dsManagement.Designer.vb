Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsManagement"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsManagement
    Inherits Global.System.Data.DataSet
    
    Private tabledtClearedByClient As dtClearedByClientDataTable
    
    Private tabledtClearedByClient5 As dtClearedByClient5DataTable
    
    Private tabledtClearedByClientTotal As dtClearedByClientTotalDataTable
    
    Private tabledtClearedByDept As dtClearedByDeptDataTable
    
    Private tabledtClearedByMonth As dtClearedByMonthDataTable
    
    Private tabledtClearedByQuarter As dtClearedByQuarterDataTable
    
    Private tabledtThirdPartyTrips As dtThirdPartyTripsDataTable
    
    Private tabledtThirdPartyTripsOutside As dtThirdPartyTripsOutsideDataTable
    
    Private tabledtThirdPartyTripsInSideByMonth As dtThirdPartyTripsInSideByMonthDataTable
    
    Private tabledtThirdPartyTripsOutsideByMonth As dtThirdPartyTripsOutsideByMonthDataTable
    
    Private tabledtThirdPartyTripsOutside10 As dtThirdPartyTripsOutside10DataTable
    
    Private tabledtClearedByClientTotal30 As dtClearedByClientTotal30DataTable
    
    Private tabledtClearedByClientTotal10 As dtClearedByClientTotal10DataTable
    
    Private tabledtVesselClient As dtVesselClientDataTable
    
    Private tabledtAirByMonth As dtAirByMonthDataTable
    
    Private tabledtAirByQuarter As dtAirByQuarterDataTable
    
    Private tabledtAirByClient As dtAirByClientDataTable
    
    Private tabledtGCNet As dtGCNetDataTable
    
    Private tabledtGCNetQtr As dtGCNetQtrDataTable
    
    Private tabledtGCNet1 As dtGCNet1DataTable
    
    Private tabledtClearedByClient6 As dtClearedByClient6DataTable
    
    Private tabledtImportYearly As dtImportYearlyDataTable
    
    Private tabledtClearedByClient1 As dtClearedByClient1DataTable
    
    Private tabledtAirByStaff As dtAirByStaffDataTable
    
    Private tabledtClearedByNewClient As dtClearedByNewClientDataTable
    
    Private tabledtClearedByMonthPeriodClient As dtClearedByMonthPeriodClientDataTable
    
    Private tabledtDeptExistingBusinessClients As dtDeptExistingBusinessClientsDataTable
    
    Private tabledtDeptByMonthOldClient As dtDeptByMonthOldClientDataTable
    
    Private tabledtDeptByMonthNewClient As dtDeptByMonthNewClientDataTable
    
    Private tabledtDeptByQuarterNewClient As dtDeptByQuarterNewClientDataTable
    
    Private tabledtDeptByQuarterOldClient As dtDeptByQuarterOldClientDataTable
    
    Private tabledtDeptByQuarterTotal As dtDeptByQuarterTotalDataTable
    
    Private tabledtDeptByMonthTotal As dtDeptByMonthTotalDataTable
    
    Private tabledtDeptByMonthTotal1 As dtDeptByMonthTotal1DataTable
    
    Private tabledtDeptByAllTotal As dtDeptByAllTotalDataTable
    
    Private tabledtDeptByYearTotal As dtDeptByYearTotalDataTable
    
    Private tabledtTerminalReleaseDelay As dtTerminalReleaseDelayDataTable
    
    Private tabledtDutyPaidNotReleased As dtDutyPaidNotReleasedDataTable
    
    Private tabledtMnifestMatchedNotReleased1 As dtMnifestMatchedNotReleased1DataTable
    
    Private tabledtAssessmentApplied As dtAssessmentAppliedDataTable
    
    Private tabledtConsoJobType As dtConsoJobTypeDataTable
    
    Private tabledtAirWaybillList As dtAirWaybillListDataTable
    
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
            If (Not (ds.Tables("dtClearedByClient")) Is Nothing) Then
                MyBase.Tables.Add(New dtClearedByClientDataTable(ds.Tables("dtClearedByClient")))
            End If
            If (Not (ds.Tables("dtClearedByClient5")) Is Nothing) Then
                MyBase.Tables.Add(New dtClearedByClient5DataTable(ds.Tables("dtClearedByClient5")))
            End If
            If (Not (ds.Tables("dtClearedByClientTotal")) Is Nothing) Then
                MyBase.Tables.Add(New dtClearedByClientTotalDataTable(ds.Tables("dtClearedByClientTotal")))
            End If
            If (Not (ds.Tables("dtClearedByDept")) Is Nothing) Then
                MyBase.Tables.Add(New dtClearedByDeptDataTable(ds.Tables("dtClearedByDept")))
            End If
            If (Not (ds.Tables("dtClearedByMonth")) Is Nothing) Then
                MyBase.Tables.Add(New dtClearedByMonthDataTable(ds.Tables("dtClearedByMonth")))
            End If
            If (Not (ds.Tables("dtClearedByQuarter")) Is Nothing) Then
                MyBase.Tables.Add(New dtClearedByQuarterDataTable(ds.Tables("dtClearedByQuarter")))
            End If
            If (Not (ds.Tables("dtThirdPartyTrips")) Is Nothing) Then
                MyBase.Tables.Add(New dtThirdPartyTripsDataTable(ds.Tables("dtThirdPartyTrips")))
            End If
            If (Not (ds.Tables("dtThirdPartyTripsOutside")) Is Nothing) Then
                MyBase.Tables.Add(New dtThirdPartyTripsOutsideDataTable(ds.Tables("dtThirdPartyTripsOutside")))
            End If
            If (Not (ds.Tables("dtThirdPartyTripsInSideByMonth")) Is Nothing) Then
                MyBase.Tables.Add(New dtThirdPartyTripsInSideByMonthDataTable(ds.Tables("dtThirdPartyTripsInSideByMonth")))
            End If
            If (Not (ds.Tables("dtThirdPartyTripsOutsideByMonth")) Is Nothing) Then
                MyBase.Tables.Add(New dtThirdPartyTripsOutsideByMonthDataTable(ds.Tables("dtThirdPartyTripsOutsideByMonth")))
            End If
            If (Not (ds.Tables("dtThirdPartyTripsOutside10")) Is Nothing) Then
                MyBase.Tables.Add(New dtThirdPartyTripsOutside10DataTable(ds.Tables("dtThirdPartyTripsOutside10")))
            End If
            If (Not (ds.Tables("dtClearedByClientTotal30")) Is Nothing) Then
                MyBase.Tables.Add(New dtClearedByClientTotal30DataTable(ds.Tables("dtClearedByClientTotal30")))
            End If
            If (Not (ds.Tables("dtClearedByClientTotal10")) Is Nothing) Then
                MyBase.Tables.Add(New dtClearedByClientTotal10DataTable(ds.Tables("dtClearedByClientTotal10")))
            End If
            If (Not (ds.Tables("dtVesselClient")) Is Nothing) Then
                MyBase.Tables.Add(New dtVesselClientDataTable(ds.Tables("dtVesselClient")))
            End If
            If (Not (ds.Tables("dtAirByMonth")) Is Nothing) Then
                MyBase.Tables.Add(New dtAirByMonthDataTable(ds.Tables("dtAirByMonth")))
            End If
            If (Not (ds.Tables("dtAirByQuarter")) Is Nothing) Then
                MyBase.Tables.Add(New dtAirByQuarterDataTable(ds.Tables("dtAirByQuarter")))
            End If
            If (Not (ds.Tables("dtAirByClient")) Is Nothing) Then
                MyBase.Tables.Add(New dtAirByClientDataTable(ds.Tables("dtAirByClient")))
            End If
            If (Not (ds.Tables("dtGCNet")) Is Nothing) Then
                MyBase.Tables.Add(New dtGCNetDataTable(ds.Tables("dtGCNet")))
            End If
            If (Not (ds.Tables("dtGCNetQtr")) Is Nothing) Then
                MyBase.Tables.Add(New dtGCNetQtrDataTable(ds.Tables("dtGCNetQtr")))
            End If
            If (Not (ds.Tables("dtGCNet1")) Is Nothing) Then
                MyBase.Tables.Add(New dtGCNet1DataTable(ds.Tables("dtGCNet1")))
            End If
            If (Not (ds.Tables("dtClearedByClient6")) Is Nothing) Then
                MyBase.Tables.Add(New dtClearedByClient6DataTable(ds.Tables("dtClearedByClient6")))
            End If
            If (Not (ds.Tables("dtImportYearly")) Is Nothing) Then
                MyBase.Tables.Add(New dtImportYearlyDataTable(ds.Tables("dtImportYearly")))
            End If
            If (Not (ds.Tables("dtClearedByClient1")) Is Nothing) Then
                MyBase.Tables.Add(New dtClearedByClient1DataTable(ds.Tables("dtClearedByClient1")))
            End If
            If (Not (ds.Tables("dtAirByStaff")) Is Nothing) Then
                MyBase.Tables.Add(New dtAirByStaffDataTable(ds.Tables("dtAirByStaff")))
            End If
            If (Not (ds.Tables("dtClearedByNewClient")) Is Nothing) Then
                MyBase.Tables.Add(New dtClearedByNewClientDataTable(ds.Tables("dtClearedByNewClient")))
            End If
            If (Not (ds.Tables("dtClearedByMonthPeriodClient")) Is Nothing) Then
                MyBase.Tables.Add(New dtClearedByMonthPeriodClientDataTable(ds.Tables("dtClearedByMonthPeriodClient")))
            End If
            If (Not (ds.Tables("dtDeptExistingBusinessClients")) Is Nothing) Then
                MyBase.Tables.Add(New dtDeptExistingBusinessClientsDataTable(ds.Tables("dtDeptExistingBusinessClients")))
            End If
            If (Not (ds.Tables("dtDeptByMonthOldClient")) Is Nothing) Then
                MyBase.Tables.Add(New dtDeptByMonthOldClientDataTable(ds.Tables("dtDeptByMonthOldClient")))
            End If
            If (Not (ds.Tables("dtDeptByMonthNewClient")) Is Nothing) Then
                MyBase.Tables.Add(New dtDeptByMonthNewClientDataTable(ds.Tables("dtDeptByMonthNewClient")))
            End If
            If (Not (ds.Tables("dtDeptByQuarterNewClient")) Is Nothing) Then
                MyBase.Tables.Add(New dtDeptByQuarterNewClientDataTable(ds.Tables("dtDeptByQuarterNewClient")))
            End If
            If (Not (ds.Tables("dtDeptByQuarterOldClient")) Is Nothing) Then
                MyBase.Tables.Add(New dtDeptByQuarterOldClientDataTable(ds.Tables("dtDeptByQuarterOldClient")))
            End If
            If (Not (ds.Tables("dtDeptByQuarterTotal")) Is Nothing) Then
                MyBase.Tables.Add(New dtDeptByQuarterTotalDataTable(ds.Tables("dtDeptByQuarterTotal")))
            End If
            If (Not (ds.Tables("dtDeptByMonthTotal")) Is Nothing) Then
                MyBase.Tables.Add(New dtDeptByMonthTotalDataTable(ds.Tables("dtDeptByMonthTotal")))
            End If
            If (Not (ds.Tables("dtDeptByMonthTotal1")) Is Nothing) Then
                MyBase.Tables.Add(New dtDeptByMonthTotal1DataTable(ds.Tables("dtDeptByMonthTotal1")))
            End If
            If (Not (ds.Tables("dtDeptByAllTotal")) Is Nothing) Then
                MyBase.Tables.Add(New dtDeptByAllTotalDataTable(ds.Tables("dtDeptByAllTotal")))
            End If
            If (Not (ds.Tables("dtDeptByYearTotal")) Is Nothing) Then
                MyBase.Tables.Add(New dtDeptByYearTotalDataTable(ds.Tables("dtDeptByYearTotal")))
            End If
            If (Not (ds.Tables("dtTerminalReleaseDelay")) Is Nothing) Then
                MyBase.Tables.Add(New dtTerminalReleaseDelayDataTable(ds.Tables("dtTerminalReleaseDelay")))
            End If
            If (Not (ds.Tables("dtDutyPaidNotReleased")) Is Nothing) Then
                MyBase.Tables.Add(New dtDutyPaidNotReleasedDataTable(ds.Tables("dtDutyPaidNotReleased")))
            End If
            If (Not (ds.Tables("dtMnifestMatchedNotReleased1")) Is Nothing) Then
                MyBase.Tables.Add(New dtMnifestMatchedNotReleased1DataTable(ds.Tables("dtMnifestMatchedNotReleased1")))
            End If
            If (Not (ds.Tables("dtAssessmentApplied")) Is Nothing) Then
                MyBase.Tables.Add(New dtAssessmentAppliedDataTable(ds.Tables("dtAssessmentApplied")))
            End If
            If (Not (ds.Tables("dtConsoJobType")) Is Nothing) Then
                MyBase.Tables.Add(New dtConsoJobTypeDataTable(ds.Tables("dtConsoJobType")))
            End If
            If (Not (ds.Tables("dtAirWaybillList")) Is Nothing) Then
                MyBase.Tables.Add(New dtAirWaybillListDataTable(ds.Tables("dtAirWaybillList")))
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
    Public ReadOnly Property dtClearedByClient() As dtClearedByClientDataTable
        Get
            Return Me.tabledtClearedByClient
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtClearedByClient5() As dtClearedByClient5DataTable
        Get
            Return Me.tabledtClearedByClient5
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtClearedByClientTotal() As dtClearedByClientTotalDataTable
        Get
            Return Me.tabledtClearedByClientTotal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtClearedByDept() As dtClearedByDeptDataTable
        Get
            Return Me.tabledtClearedByDept
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtClearedByMonth() As dtClearedByMonthDataTable
        Get
            Return Me.tabledtClearedByMonth
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtClearedByQuarter() As dtClearedByQuarterDataTable
        Get
            Return Me.tabledtClearedByQuarter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtThirdPartyTrips() As dtThirdPartyTripsDataTable
        Get
            Return Me.tabledtThirdPartyTrips
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtThirdPartyTripsOutside() As dtThirdPartyTripsOutsideDataTable
        Get
            Return Me.tabledtThirdPartyTripsOutside
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtThirdPartyTripsInSideByMonth() As dtThirdPartyTripsInSideByMonthDataTable
        Get
            Return Me.tabledtThirdPartyTripsInSideByMonth
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtThirdPartyTripsOutsideByMonth() As dtThirdPartyTripsOutsideByMonthDataTable
        Get
            Return Me.tabledtThirdPartyTripsOutsideByMonth
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtThirdPartyTripsOutside10() As dtThirdPartyTripsOutside10DataTable
        Get
            Return Me.tabledtThirdPartyTripsOutside10
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtClearedByClientTotal30() As dtClearedByClientTotal30DataTable
        Get
            Return Me.tabledtClearedByClientTotal30
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtClearedByClientTotal10() As dtClearedByClientTotal10DataTable
        Get
            Return Me.tabledtClearedByClientTotal10
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtVesselClient() As dtVesselClientDataTable
        Get
            Return Me.tabledtVesselClient
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtAirByMonth() As dtAirByMonthDataTable
        Get
            Return Me.tabledtAirByMonth
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtAirByQuarter() As dtAirByQuarterDataTable
        Get
            Return Me.tabledtAirByQuarter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtAirByClient() As dtAirByClientDataTable
        Get
            Return Me.tabledtAirByClient
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtGCNet() As dtGCNetDataTable
        Get
            Return Me.tabledtGCNet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtGCNetQtr() As dtGCNetQtrDataTable
        Get
            Return Me.tabledtGCNetQtr
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtGCNet1() As dtGCNet1DataTable
        Get
            Return Me.tabledtGCNet1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtClearedByClient6() As dtClearedByClient6DataTable
        Get
            Return Me.tabledtClearedByClient6
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtImportYearly() As dtImportYearlyDataTable
        Get
            Return Me.tabledtImportYearly
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtClearedByClient1() As dtClearedByClient1DataTable
        Get
            Return Me.tabledtClearedByClient1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtAirByStaff() As dtAirByStaffDataTable
        Get
            Return Me.tabledtAirByStaff
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtClearedByNewClient() As dtClearedByNewClientDataTable
        Get
            Return Me.tabledtClearedByNewClient
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtClearedByMonthPeriodClient() As dtClearedByMonthPeriodClientDataTable
        Get
            Return Me.tabledtClearedByMonthPeriodClient
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDeptExistingBusinessClients() As dtDeptExistingBusinessClientsDataTable
        Get
            Return Me.tabledtDeptExistingBusinessClients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDeptByMonthOldClient() As dtDeptByMonthOldClientDataTable
        Get
            Return Me.tabledtDeptByMonthOldClient
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDeptByMonthNewClient() As dtDeptByMonthNewClientDataTable
        Get
            Return Me.tabledtDeptByMonthNewClient
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDeptByQuarterNewClient() As dtDeptByQuarterNewClientDataTable
        Get
            Return Me.tabledtDeptByQuarterNewClient
        End Get
    End Property
    
End Class
