Partial Public Class dsTracking
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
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
        Me.tabledtPendingBL = CType(MyBase.Tables("dtPendingBL"),dtPendingBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPendingBL) Is Nothing) Then
                Me.tabledtPendingBL.InitVars
            End If
        End If
        Me.tabledtTable = CType(MyBase.Tables("dtTable"),dtTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTable) Is Nothing) Then
                Me.tabledtTable.InitVars
            End If
        End If
        Me.tabledtIDFToSubmit = CType(MyBase.Tables("dtIDFToSubmit"),dtIDFToSubmitDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtIDFToSubmit) Is Nothing) Then
                Me.tabledtIDFToSubmit.InitVars
            End If
        End If
        Me.tabledtIDFToSubmitted = CType(MyBase.Tables("dtIDFToSubmitted"),dtIDFToSubmittedDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtIDFToSubmitted) Is Nothing) Then
                Me.tabledtIDFToSubmitted.InitVars
            End If
        End If
        Me.tabledtFCVRLevel = CType(MyBase.Tables("dtFCVRLevel"),dtFCVRLevelDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtFCVRLevel) Is Nothing) Then
                Me.tabledtFCVRLevel.InitVars
            End If
        End If
        Me.tabledtBOELevel = CType(MyBase.Tables("dtBOELevel"),dtBOELevelDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBOELevel) Is Nothing) Then
                Me.tabledtBOELevel.InitVars
            End If
        End If
        Me.tabledtComplianceLevel = CType(MyBase.Tables("dtComplianceLevel"),dtComplianceLevelDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtComplianceLevel) Is Nothing) Then
                Me.tabledtComplianceLevel.InitVars
            End If
        End If
        Me.tabledtReleaseLevel = CType(MyBase.Tables("dtReleaseLevel"),dtReleaseLevelDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtReleaseLevel) Is Nothing) Then
                Me.tabledtReleaseLevel.InitVars
            End If
        End If
        Me.tabledtReleaseExam = CType(MyBase.Tables("dtReleaseExam"),dtReleaseExamDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtReleaseExam) Is Nothing) Then
                Me.tabledtReleaseExam.InitVars
            End If
        End If
        Me.tabledtIDFFCVR = CType(MyBase.Tables("dtIDFFCVR"),dtIDFFCVRDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtIDFFCVR) Is Nothing) Then
                Me.tabledtIDFFCVR.InitVars
            End If
        End If
        Me.tabledtForShippingLineRelease = CType(MyBase.Tables("dtForShippingLineRelease"),dtForShippingLineReleaseDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtForShippingLineRelease) Is Nothing) Then
                Me.tabledtForShippingLineRelease.InitVars
            End If
        End If
        Me.tabledtAirWayillReport = CType(MyBase.Tables("dtAirWayillReport"),dtAirWayillReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtAirWayillReport) Is Nothing) Then
                Me.tabledtAirWayillReport.InitVars
            End If
        End If
        Me.tabledtInvoiceTracking = CType(MyBase.Tables("dtInvoiceTracking"),dtInvoiceTrackingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtInvoiceTracking) Is Nothing) Then
                Me.tabledtInvoiceTracking.InitVars
            End If
        End If
        Me.tabledtPendingBLTracking = CType(MyBase.Tables("dtPendingBLTracking"),dtPendingBLTrackingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPendingBLTracking) Is Nothing) Then
                Me.tabledtPendingBLTracking.InitVars
            End If
        End If
        Me.tabledtDemurragePayments = CType(MyBase.Tables("dtDemurragePayments"),dtDemurragePaymentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDemurragePayments) Is Nothing) Then
                Me.tabledtDemurragePayments.InitVars
            End If
        End If
        Me.tabledtBOECoreOffence = CType(MyBase.Tables("dtBOECoreOffence"),dtBOECoreOffenceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBOECoreOffence) Is Nothing) Then
                Me.tabledtBOECoreOffence.InitVars
            End If
        End If
        Me.tabledtBOEDutyAdvice = CType(MyBase.Tables("dtBOEDutyAdvice"),dtBOEDutyAdviceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBOEDutyAdvice) Is Nothing) Then
                Me.tabledtBOEDutyAdvice.InitVars
            End If
        End If
        Me.tabledtBOEVehicleTracking = CType(MyBase.Tables("dtBOEVehicleTracking"),dtBOEVehicleTrackingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBOEVehicleTracking) Is Nothing) Then
                Me.tabledtBOEVehicleTracking.InitVars
            End If
        End If
        Me.tabledtEmployeeOnStandBy = CType(MyBase.Tables("dtEmployeeOnStandBy"),dtEmployeeOnStandByDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtEmployeeOnStandBy) Is Nothing) Then
                Me.tabledtEmployeeOnStandBy.InitVars
            End If
        End If
        Me.tabledtSaturdayJobs = CType(MyBase.Tables("dtSaturdayJobs"),dtSaturdayJobsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtSaturdayJobs) Is Nothing) Then
                Me.tabledtSaturdayJobs.InitVars
            End If
        End If
        Me.tabledtShortages = CType(MyBase.Tables("dtShortages"),dtShortagesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtShortages) Is Nothing) Then
                Me.tabledtShortages.InitVars
            End If
        End If
        Me.tabledtTruckTrip = CType(MyBase.Tables("dtTruckTrip"),dtTruckTripDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTruckTrip) Is Nothing) Then
                Me.tabledtTruckTrip.InitVars
            End If
        End If
        Me.tabledtTruckMonthTrip = CType(MyBase.Tables("dtTruckMonthTrip"),dtTruckMonthTripDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTruckMonthTrip) Is Nothing) Then
                Me.tabledtTruckMonthTrip.InitVars
            End If
        End If
        Me.tabledtBOELevel1 = CType(MyBase.Tables("dtBOELevel1"),dtBOELevel1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBOELevel1) Is Nothing) Then
                Me.tabledtBOELevel1.InitVars
            End If
        End If
        Me.tabledtDeptEmployees = CType(MyBase.Tables("dtDeptEmployees"),dtDeptEmployeesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDeptEmployees) Is Nothing) Then
                Me.tabledtDeptEmployees.InitVars
            End If
        End If
        Me.tableBLTracking = CType(MyBase.Tables("BLTracking"),BLTrackingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBLTracking) Is Nothing) Then
                Me.tableBLTracking.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsTracking"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsTracking.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabledtPendingBL = New dtPendingBLDataTable
        MyBase.Tables.Add(Me.tabledtPendingBL)
        Me.tabledtTable = New dtTableDataTable
        MyBase.Tables.Add(Me.tabledtTable)
        Me.tabledtIDFToSubmit = New dtIDFToSubmitDataTable
        MyBase.Tables.Add(Me.tabledtIDFToSubmit)
        Me.tabledtIDFToSubmitted = New dtIDFToSubmittedDataTable
        MyBase.Tables.Add(Me.tabledtIDFToSubmitted)
        Me.tabledtFCVRLevel = New dtFCVRLevelDataTable
        MyBase.Tables.Add(Me.tabledtFCVRLevel)
        Me.tabledtBOELevel = New dtBOELevelDataTable
        MyBase.Tables.Add(Me.tabledtBOELevel)
        Me.tabledtComplianceLevel = New dtComplianceLevelDataTable
        MyBase.Tables.Add(Me.tabledtComplianceLevel)
        Me.tabledtReleaseLevel = New dtReleaseLevelDataTable
        MyBase.Tables.Add(Me.tabledtReleaseLevel)
        Me.tabledtReleaseExam = New dtReleaseExamDataTable
        MyBase.Tables.Add(Me.tabledtReleaseExam)
        Me.tabledtIDFFCVR = New dtIDFFCVRDataTable
        MyBase.Tables.Add(Me.tabledtIDFFCVR)
        Me.tabledtForShippingLineRelease = New dtForShippingLineReleaseDataTable
        MyBase.Tables.Add(Me.tabledtForShippingLineRelease)
        Me.tabledtAirWayillReport = New dtAirWayillReportDataTable
        MyBase.Tables.Add(Me.tabledtAirWayillReport)
        Me.tabledtInvoiceTracking = New dtInvoiceTrackingDataTable
        MyBase.Tables.Add(Me.tabledtInvoiceTracking)
        Me.tabledtPendingBLTracking = New dtPendingBLTrackingDataTable
        MyBase.Tables.Add(Me.tabledtPendingBLTracking)
        Me.tabledtDemurragePayments = New dtDemurragePaymentsDataTable
        MyBase.Tables.Add(Me.tabledtDemurragePayments)
        Me.tabledtBOECoreOffence = New dtBOECoreOffenceDataTable
        MyBase.Tables.Add(Me.tabledtBOECoreOffence)
        Me.tabledtBOEDutyAdvice = New dtBOEDutyAdviceDataTable
        MyBase.Tables.Add(Me.tabledtBOEDutyAdvice)
        Me.tabledtBOEVehicleTracking = New dtBOEVehicleTrackingDataTable
        MyBase.Tables.Add(Me.tabledtBOEVehicleTracking)
        Me.tabledtEmployeeOnStandBy = New dtEmployeeOnStandByDataTable
        MyBase.Tables.Add(Me.tabledtEmployeeOnStandBy)
        Me.tabledtSaturdayJobs = New dtSaturdayJobsDataTable
        MyBase.Tables.Add(Me.tabledtSaturdayJobs)
        Me.tabledtShortages = New dtShortagesDataTable
        MyBase.Tables.Add(Me.tabledtShortages)
        Me.tabledtTruckTrip = New dtTruckTripDataTable
        MyBase.Tables.Add(Me.tabledtTruckTrip)
        Me.tabledtTruckMonthTrip = New dtTruckMonthTripDataTable
        MyBase.Tables.Add(Me.tabledtTruckMonthTrip)
        Me.tabledtBOELevel1 = New dtBOELevel1DataTable
        MyBase.Tables.Add(Me.tabledtBOELevel1)
        Me.tabledtDeptEmployees = New dtDeptEmployeesDataTable
        MyBase.Tables.Add(Me.tabledtDeptEmployees)
        Me.tableBLTracking = New BLTrackingDataTable
        MyBase.Tables.Add(Me.tableBLTracking)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtPendingBL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtIDFToSubmit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtIDFToSubmitted() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtFCVRLevel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtBOELevel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtComplianceLevel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtReleaseLevel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtReleaseExam() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtIDFFCVR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtForShippingLineRelease() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtAirWayillReport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtInvoiceTracking() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtPendingBLTracking() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtDemurragePayments() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtBOECoreOffence() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtBOEDutyAdvice() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtBOEVehicleTracking() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtEmployeeOnStandBy() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtSaturdayJobs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtShortages() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtTruckTrip() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtTruckMonthTrip() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtBOELevel1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializedtDeptEmployees() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBLTracking() As Boolean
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
        Dim ds As dsTracking = New dsTracking()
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
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtPendingBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtPendingBLRow)
        
        Private columnstamp As Global.System.Data.DataColumn
        
        Private columnBillOfLading As Global.System.Data.DataColumn
        
        Private columnContainerNumber As Global.System.Data.DataColumn
        
        Private columnETA As Global.System.Data.DataColumn
        
        Private columnNoOfUnits As Global.System.Data.DataColumn
        
        Private columnShippingLinename As Global.System.Data.DataColumn
        
        Private columnvesselName As Global.System.Data.DataColumn
        
        Private columnsealNumber As Global.System.Data.DataColumn
        
        Private columnClientName As Global.System.Data.DataColumn
        
        Private columnCEPSRotation As Global.System.Data.DataColumn
        
        Private columnContainerMix As Global.System.Data.DataColumn
        
        Private columnTrackingStatus As Global.System.Data.DataColumn
        
        Private columnidfnumber As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnNoOfPkgs As Global.System.Data.DataColumn
        
        Private columnDateDocReceived As Global.System.Data.DataColumn
        
        Private columnfcvrnumber As Global.System.Data.DataColumn
        
        Private columndateissued As Global.System.Data.DataColumn
        
        Private columndatereceived As Global.System.Data.DataColumn
        
        Private columnF40FT As Global.System.Data.DataColumn
        
        Private columnT20FT As Global.System.Data.DataColumn
        
        Private columnIdfdate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtPendingBL"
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
        Public ReadOnly Property stampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstamp
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtPendingBLRowChanging As dtPendingBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtPendingBLRowChanged As dtPendingBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtPendingBLRowDeleting As dtPendingBLRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtPendingBLRowDeleted As dtPendingBLRowChangeEventHandler
        
    End Class
    
End Class
