Option Strict Off
Option Explicit On

Partial Public Class dsManagement
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDeptByQuarterOldClient() As dtDeptByQuarterOldClientDataTable
        Get
            Return Me.tabledtDeptByQuarterOldClient
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDeptByQuarterTotal() As dtDeptByQuarterTotalDataTable
        Get
            Return Me.tabledtDeptByQuarterTotal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDeptByMonthTotal() As dtDeptByMonthTotalDataTable
        Get
            Return Me.tabledtDeptByMonthTotal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDeptByMonthTotal1() As dtDeptByMonthTotal1DataTable
        Get
            Return Me.tabledtDeptByMonthTotal1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDeptByAllTotal() As dtDeptByAllTotalDataTable
        Get
            Return Me.tabledtDeptByAllTotal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDeptByYearTotal() As dtDeptByYearTotalDataTable
        Get
            Return Me.tabledtDeptByYearTotal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtTerminalReleaseDelay() As dtTerminalReleaseDelayDataTable
        Get
            Return Me.tabledtTerminalReleaseDelay
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDutyPaidNotReleased() As dtDutyPaidNotReleasedDataTable
        Get
            Return Me.tabledtDutyPaidNotReleased
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtMnifestMatchedNotReleased1() As dtMnifestMatchedNotReleased1DataTable
        Get
            Return Me.tabledtMnifestMatchedNotReleased1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtAssessmentApplied() As dtAssessmentAppliedDataTable
        Get
            Return Me.tabledtAssessmentApplied
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtConsoJobType() As dtConsoJobTypeDataTable
        Get
            Return Me.tabledtConsoJobType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtAirWaybillList() As dtAirWaybillListDataTable
        Get
            Return Me.tabledtAirWaybillList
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
        Dim cln As dsManagement = CType(MyBase.Clone,dsManagement)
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
        Me.tabledtClearedByClient = CType(MyBase.Tables("dtClearedByClient"),dtClearedByClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtClearedByClient) Is Nothing) Then
                Me.tabledtClearedByClient.InitVars
            End If
        End If
        Me.tabledtClearedByClient5 = CType(MyBase.Tables("dtClearedByClient5"),dtClearedByClient5DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtClearedByClient5) Is Nothing) Then
                Me.tabledtClearedByClient5.InitVars
            End If
        End If
        Me.tabledtClearedByClientTotal = CType(MyBase.Tables("dtClearedByClientTotal"),dtClearedByClientTotalDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtClearedByClientTotal) Is Nothing) Then
                Me.tabledtClearedByClientTotal.InitVars
            End If
        End If
        Me.tabledtClearedByDept = CType(MyBase.Tables("dtClearedByDept"),dtClearedByDeptDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtClearedByDept) Is Nothing) Then
                Me.tabledtClearedByDept.InitVars
            End If
        End If
        Me.tabledtClearedByMonth = CType(MyBase.Tables("dtClearedByMonth"),dtClearedByMonthDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtClearedByMonth) Is Nothing) Then
                Me.tabledtClearedByMonth.InitVars
            End If
        End If
        Me.tabledtClearedByQuarter = CType(MyBase.Tables("dtClearedByQuarter"),dtClearedByQuarterDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtClearedByQuarter) Is Nothing) Then
                Me.tabledtClearedByQuarter.InitVars
            End If
        End If
        Me.tabledtThirdPartyTrips = CType(MyBase.Tables("dtThirdPartyTrips"),dtThirdPartyTripsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtThirdPartyTrips) Is Nothing) Then
                Me.tabledtThirdPartyTrips.InitVars
            End If
        End If
        Me.tabledtThirdPartyTripsOutside = CType(MyBase.Tables("dtThirdPartyTripsOutside"),dtThirdPartyTripsOutsideDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtThirdPartyTripsOutside) Is Nothing) Then
                Me.tabledtThirdPartyTripsOutside.InitVars
            End If
        End If
        Me.tabledtThirdPartyTripsInSideByMonth = CType(MyBase.Tables("dtThirdPartyTripsInSideByMonth"),dtThirdPartyTripsInSideByMonthDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtThirdPartyTripsInSideByMonth) Is Nothing) Then
                Me.tabledtThirdPartyTripsInSideByMonth.InitVars
            End If
        End If
        Me.tabledtThirdPartyTripsOutsideByMonth = CType(MyBase.Tables("dtThirdPartyTripsOutsideByMonth"),dtThirdPartyTripsOutsideByMonthDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtThirdPartyTripsOutsideByMonth) Is Nothing) Then
                Me.tabledtThirdPartyTripsOutsideByMonth.InitVars
            End If
        End If
        Me.tabledtThirdPartyTripsOutside10 = CType(MyBase.Tables("dtThirdPartyTripsOutside10"),dtThirdPartyTripsOutside10DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtThirdPartyTripsOutside10) Is Nothing) Then
                Me.tabledtThirdPartyTripsOutside10.InitVars
            End If
        End If
        Me.tabledtClearedByClientTotal30 = CType(MyBase.Tables("dtClearedByClientTotal30"),dtClearedByClientTotal30DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtClearedByClientTotal30) Is Nothing) Then
                Me.tabledtClearedByClientTotal30.InitVars
            End If
        End If
        Me.tabledtClearedByClientTotal10 = CType(MyBase.Tables("dtClearedByClientTotal10"),dtClearedByClientTotal10DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtClearedByClientTotal10) Is Nothing) Then
                Me.tabledtClearedByClientTotal10.InitVars
            End If
        End If
        Me.tabledtVesselClient = CType(MyBase.Tables("dtVesselClient"),dtVesselClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtVesselClient) Is Nothing) Then
                Me.tabledtVesselClient.InitVars
            End If
        End If
        Me.tabledtAirByMonth = CType(MyBase.Tables("dtAirByMonth"),dtAirByMonthDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtAirByMonth) Is Nothing) Then
                Me.tabledtAirByMonth.InitVars
            End If
        End If
        Me.tabledtAirByQuarter = CType(MyBase.Tables("dtAirByQuarter"),dtAirByQuarterDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtAirByQuarter) Is Nothing) Then
                Me.tabledtAirByQuarter.InitVars
            End If
        End If
        Me.tabledtAirByClient = CType(MyBase.Tables("dtAirByClient"),dtAirByClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtAirByClient) Is Nothing) Then
                Me.tabledtAirByClient.InitVars
            End If
        End If
        Me.tabledtGCNet = CType(MyBase.Tables("dtGCNet"),dtGCNetDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtGCNet) Is Nothing) Then
                Me.tabledtGCNet.InitVars
            End If
        End If
        Me.tabledtGCNetQtr = CType(MyBase.Tables("dtGCNetQtr"),dtGCNetQtrDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtGCNetQtr) Is Nothing) Then
                Me.tabledtGCNetQtr.InitVars
            End If
        End If
        Me.tabledtGCNet1 = CType(MyBase.Tables("dtGCNet1"),dtGCNet1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtGCNet1) Is Nothing) Then
                Me.tabledtGCNet1.InitVars
            End If
        End If
        Me.tabledtClearedByClient6 = CType(MyBase.Tables("dtClearedByClient6"),dtClearedByClient6DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtClearedByClient6) Is Nothing) Then
                Me.tabledtClearedByClient6.InitVars
            End If
        End If
        Me.tabledtImportYearly = CType(MyBase.Tables("dtImportYearly"),dtImportYearlyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtImportYearly) Is Nothing) Then
                Me.tabledtImportYearly.InitVars
            End If
        End If
        Me.tabledtClearedByClient1 = CType(MyBase.Tables("dtClearedByClient1"),dtClearedByClient1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtClearedByClient1) Is Nothing) Then
                Me.tabledtClearedByClient1.InitVars
            End If
        End If
        Me.tabledtAirByStaff = CType(MyBase.Tables("dtAirByStaff"),dtAirByStaffDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtAirByStaff) Is Nothing) Then
                Me.tabledtAirByStaff.InitVars
            End If
        End If
        Me.tabledtClearedByNewClient = CType(MyBase.Tables("dtClearedByNewClient"),dtClearedByNewClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtClearedByNewClient) Is Nothing) Then
                Me.tabledtClearedByNewClient.InitVars
            End If
        End If
        Me.tabledtClearedByMonthPeriodClient = CType(MyBase.Tables("dtClearedByMonthPeriodClient"),dtClearedByMonthPeriodClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtClearedByMonthPeriodClient) Is Nothing) Then
                Me.tabledtClearedByMonthPeriodClient.InitVars
            End If
        End If
        Me.tabledtDeptExistingBusinessClients = CType(MyBase.Tables("dtDeptExistingBusinessClients"),dtDeptExistingBusinessClientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDeptExistingBusinessClients) Is Nothing) Then
                Me.tabledtDeptExistingBusinessClients.InitVars
            End If
        End If
        Me.tabledtDeptByMonthOldClient = CType(MyBase.Tables("dtDeptByMonthOldClient"),dtDeptByMonthOldClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDeptByMonthOldClient) Is Nothing) Then
                Me.tabledtDeptByMonthOldClient.InitVars
            End If
        End If
        Me.tabledtDeptByMonthNewClient = CType(MyBase.Tables("dtDeptByMonthNewClient"),dtDeptByMonthNewClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDeptByMonthNewClient) Is Nothing) Then
                Me.tabledtDeptByMonthNewClient.InitVars
            End If
        End If
        Me.tabledtDeptByQuarterNewClient = CType(MyBase.Tables("dtDeptByQuarterNewClient"),dtDeptByQuarterNewClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDeptByQuarterNewClient) Is Nothing) Then
                Me.tabledtDeptByQuarterNewClient.InitVars
            End If
        End If
        Me.tabledtDeptByQuarterOldClient = CType(MyBase.Tables("dtDeptByQuarterOldClient"),dtDeptByQuarterOldClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDeptByQuarterOldClient) Is Nothing) Then
                Me.tabledtDeptByQuarterOldClient.InitVars
            End If
        End If
        Me.tabledtDeptByQuarterTotal = CType(MyBase.Tables("dtDeptByQuarterTotal"),dtDeptByQuarterTotalDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDeptByQuarterTotal) Is Nothing) Then
                Me.tabledtDeptByQuarterTotal.InitVars
            End If
        End If
        Me.tabledtDeptByMonthTotal = CType(MyBase.Tables("dtDeptByMonthTotal"),dtDeptByMonthTotalDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDeptByMonthTotal) Is Nothing) Then
                Me.tabledtDeptByMonthTotal.InitVars
            End If
        End If
        Me.tabledtDeptByMonthTotal1 = CType(MyBase.Tables("dtDeptByMonthTotal1"),dtDeptByMonthTotal1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDeptByMonthTotal1) Is Nothing) Then
                Me.tabledtDeptByMonthTotal1.InitVars
            End If
        End If
        Me.tabledtDeptByAllTotal = CType(MyBase.Tables("dtDeptByAllTotal"),dtDeptByAllTotalDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDeptByAllTotal) Is Nothing) Then
                Me.tabledtDeptByAllTotal.InitVars
            End If
        End If
        Me.tabledtDeptByYearTotal = CType(MyBase.Tables("dtDeptByYearTotal"),dtDeptByYearTotalDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDeptByYearTotal) Is Nothing) Then
                Me.tabledtDeptByYearTotal.InitVars
            End If
        End If
        Me.tabledtTerminalReleaseDelay = CType(MyBase.Tables("dtTerminalReleaseDelay"),dtTerminalReleaseDelayDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTerminalReleaseDelay) Is Nothing) Then
                Me.tabledtTerminalReleaseDelay.InitVars
            End If
        End If
        Me.tabledtDutyPaidNotReleased = CType(MyBase.Tables("dtDutyPaidNotReleased"),dtDutyPaidNotReleasedDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDutyPaidNotReleased) Is Nothing) Then
                Me.tabledtDutyPaidNotReleased.InitVars
            End If
        End If
        Me.tabledtMnifestMatchedNotReleased1 = CType(MyBase.Tables("dtMnifestMatchedNotReleased1"),dtMnifestMatchedNotReleased1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtMnifestMatchedNotReleased1) Is Nothing) Then
                Me.tabledtMnifestMatchedNotReleased1.InitVars
            End If
        End If
        Me.tabledtAssessmentApplied = CType(MyBase.Tables("dtAssessmentApplied"),dtAssessmentAppliedDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtAssessmentApplied) Is Nothing) Then
                Me.tabledtAssessmentApplied.InitVars
            End If
        End If
        Me.tabledtConsoJobType = CType(MyBase.Tables("dtConsoJobType"),dtConsoJobTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtConsoJobType) Is Nothing) Then
                Me.tabledtConsoJobType.InitVars
            End If
        End If
        Me.tabledtAirWaybillList = CType(MyBase.Tables("dtAirWaybillList"),dtAirWaybillListDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtAirWaybillList) Is Nothing) Then
                Me.tabledtAirWaybillList.InitVars
            End If
        End If
    End Sub
    
End Class
