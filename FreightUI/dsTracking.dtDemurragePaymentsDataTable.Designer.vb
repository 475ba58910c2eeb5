Partial Public Class dsTracking
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtDemurragePaymentsDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtDemurragePaymentsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReasonForDelayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReasonForDelay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DemurrageCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDemurrageCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmountPaidByConsigneeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountPaidByConsignee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AmountPaidByCompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountPaidByCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DemurrageRemarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDemurrageRemarks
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtDemurragePaymentsRow
            Get
                Return CType(Me.Rows(index),dtDemurragePaymentsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AdddtDemurragePaymentsRow(ByVal row As dtDemurragePaymentsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AdddtDemurragePaymentsRow( _
                    ByVal Stamp As Date,  _
                    ByVal BillOfLading As String,  _
                    ByVal ContainerNumber As String,  _
                    ByVal NoOfUnits As String,  _
                    ByVal cepsRotation As String,  _
                    ByVal ClientName As String,  _
                    ByVal ETA As Date,  _
                    ByVal Description As String,  _
                    ByVal NoOfPkgs As Integer,  _
                    ByVal PackageType As String,  _
                    ByVal ShippinglineReleaseDate As Date,  _
                    ByVal TerminalReleaseDate As Date,  _
                    ByVal ExamStartdate As Date,  _
                    ByVal ExamEndDate As Date,  _
                    ByVal RelNotes As String,  _
                    ByVal Scan As Short,  _
                    ByVal examinationofficer As String,  _
                    ByVal ContainerMix As String,  _
                    ByVal dischargeterminalname As String,  _
                    ByVal Twenty As Integer,  _
                    ByVal Forty As Integer,  _
                    ByVal idfdatesubmitted As Date,  _
                    ByVal compliancedate As Date,  _
                    ByVal CCVRDate As Date,  _
                    ByVal datedelivered As Date,  _
                    ByVal datedutypaid As Date,  _
                    ByVal masterStamp As Date,  _
                    ByVal JobType As String,  _
                    ByVal Direction As String,  _
                    ByVal TrackingStatus As String,  _
                    ByVal VesselName As String,  _
                    ByVal HouseStatus As String,  _
                    ByVal DemurrageDatePaid As String,  _
                    ByVal Type As String,  _
                    ByVal ReasonForDelay As String,  _
                    ByVal DemurrageCost As String,  _
                    ByVal AmountPaidByConsignee As String,  _
                    ByVal AmountPaidByCompany As String,  _
                    ByVal DemurrageRemarks As String) As dtDemurragePaymentsRow
            Dim rowdtDemurragePaymentsRow As dtDemurragePaymentsRow = CType(Me.NewRow,dtDemurragePaymentsRow)
            Dim columnValuesArray() As Object = New Object() {Stamp, BillOfLading, ContainerNumber, NoOfUnits, cepsRotation, ClientName, ETA, Description, NoOfPkgs, PackageType, ShippinglineReleaseDate, TerminalReleaseDate, ExamStartdate, ExamEndDate, RelNotes, Scan, examinationofficer, ContainerMix, dischargeterminalname, Twenty, Forty, idfdatesubmitted, compliancedate, CCVRDate, datedelivered, datedutypaid, masterStamp, JobType, Direction, TrackingStatus, VesselName, HouseStatus, DemurrageDatePaid, Type, ReasonForDelay, DemurrageCost, AmountPaidByConsignee, AmountPaidByCompany, DemurrageRemarks}
            rowdtDemurragePaymentsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtDemurragePaymentsRow)
            Return rowdtDemurragePaymentsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtDemurragePaymentsDataTable = CType(MyBase.Clone,dtDemurragePaymentsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtDemurragePaymentsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnBillOfLading = MyBase.Columns("BillOfLading")
            Me.columnContainerNumber = MyBase.Columns("ContainerNumber")
            Me.columnNoOfUnits = MyBase.Columns("NoOfUnits")
            Me.columncepsRotation = MyBase.Columns("cepsRotation")
            Me.columnClientName = MyBase.Columns("ClientName")
            Me.columnETA = MyBase.Columns("ETA")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnNoOfPkgs = MyBase.Columns("NoOfPkgs")
            Me.columnPackageType = MyBase.Columns("PackageType")
            Me.columnShippinglineReleaseDate = MyBase.Columns("ShippinglineReleaseDate")
            Me.columnTerminalReleaseDate = MyBase.Columns("TerminalReleaseDate")
            Me.columnExamStartdate = MyBase.Columns("ExamStartdate")
            Me.columnExamEndDate = MyBase.Columns("ExamEndDate")
            Me.columnRelNotes = MyBase.Columns("RelNotes")
            Me.columnScan = MyBase.Columns("Scan")
            Me.columnexaminationofficer = MyBase.Columns("examinationofficer")
            Me.columnContainerMix = MyBase.Columns("ContainerMix")
            Me.columndischargeterminalname = MyBase.Columns("dischargeterminalname")
            Me.columnTwenty = MyBase.Columns("Twenty")
            Me.columnForty = MyBase.Columns("Forty")
            Me.columnidfdatesubmitted = MyBase.Columns("idfdatesubmitted")
            Me.columncompliancedate = MyBase.Columns("compliancedate")
            Me.columnCCVRDate = MyBase.Columns("CCVRDate")
            Me.columndatedelivered = MyBase.Columns("datedelivered")
            Me.columndatedutypaid = MyBase.Columns("datedutypaid")
            Me.columnmasterStamp = MyBase.Columns("masterStamp")
            Me.columnJobType = MyBase.Columns("JobType")
            Me.columnDirection = MyBase.Columns("Direction")
            Me.columnTrackingStatus = MyBase.Columns("TrackingStatus")
            Me.columnVesselName = MyBase.Columns("VesselName")
            Me.columnHouseStatus = MyBase.Columns("HouseStatus")
            Me.columnDemurrageDatePaid = MyBase.Columns("DemurrageDatePaid")
            Me.columnType = MyBase.Columns("Type")
            Me.columnReasonForDelay = MyBase.Columns("ReasonForDelay")
            Me.columnDemurrageCost = MyBase.Columns("DemurrageCost")
            Me.columnAmountPaidByConsignee = MyBase.Columns("AmountPaidByConsignee")
            Me.columnAmountPaidByCompany = MyBase.Columns("AmountPaidByCompany")
            Me.columnDemurrageRemarks = MyBase.Columns("DemurrageRemarks")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnStamp = New Global.System.Data.DataColumn("Stamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
            Me.columnBillOfLading = New Global.System.Data.DataColumn("BillOfLading", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillOfLading)
            Me.columnContainerNumber = New Global.System.Data.DataColumn("ContainerNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContainerNumber)
            Me.columnNoOfUnits = New Global.System.Data.DataColumn("NoOfUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoOfUnits)
            Me.columncepsRotation = New Global.System.Data.DataColumn("cepsRotation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncepsRotation)
            Me.columnClientName = New Global.System.Data.DataColumn("ClientName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientName)
            Me.columnETA = New Global.System.Data.DataColumn("ETA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETA)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnNoOfPkgs = New Global.System.Data.DataColumn("NoOfPkgs", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoOfPkgs)
            Me.columnPackageType = New Global.System.Data.DataColumn("PackageType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPackageType)
            Me.columnShippinglineReleaseDate = New Global.System.Data.DataColumn("ShippinglineReleaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShippinglineReleaseDate)
            Me.columnTerminalReleaseDate = New Global.System.Data.DataColumn("TerminalReleaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminalReleaseDate)
            Me.columnExamStartdate = New Global.System.Data.DataColumn("ExamStartdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExamStartdate)
            Me.columnExamEndDate = New Global.System.Data.DataColumn("ExamEndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExamEndDate)
            Me.columnRelNotes = New Global.System.Data.DataColumn("RelNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelNotes)
            Me.columnScan = New Global.System.Data.DataColumn("Scan", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScan)
            Me.columnexaminationofficer = New Global.System.Data.DataColumn("examinationofficer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexaminationofficer)
            Me.columnContainerMix = New Global.System.Data.DataColumn("ContainerMix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContainerMix)
            Me.columndischargeterminalname = New Global.System.Data.DataColumn("dischargeterminalname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndischargeterminalname)
            Me.columnTwenty = New Global.System.Data.DataColumn("Twenty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTwenty)
            Me.columnForty = New Global.System.Data.DataColumn("Forty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForty)
            Me.columnidfdatesubmitted = New Global.System.Data.DataColumn("idfdatesubmitted", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidfdatesubmitted)
            Me.columncompliancedate = New Global.System.Data.DataColumn("compliancedate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompliancedate)
            Me.columnCCVRDate = New Global.System.Data.DataColumn("CCVRDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCVRDate)
            Me.columndatedelivered = New Global.System.Data.DataColumn("datedelivered", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatedelivered)
            Me.columndatedutypaid = New Global.System.Data.DataColumn("datedutypaid", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatedutypaid)
            Me.columnmasterStamp = New Global.System.Data.DataColumn("masterStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmasterStamp)
            Me.columnJobType = New Global.System.Data.DataColumn("JobType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobType)
            Me.columnDirection = New Global.System.Data.DataColumn("Direction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirection)
            Me.columnTrackingStatus = New Global.System.Data.DataColumn("TrackingStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrackingStatus)
            Me.columnVesselName = New Global.System.Data.DataColumn("VesselName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVesselName)
            Me.columnHouseStatus = New Global.System.Data.DataColumn("HouseStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHouseStatus)
            Me.columnDemurrageDatePaid = New Global.System.Data.DataColumn("DemurrageDatePaid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDemurrageDatePaid)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnReasonForDelay = New Global.System.Data.DataColumn("ReasonForDelay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReasonForDelay)
            Me.columnDemurrageCost = New Global.System.Data.DataColumn("DemurrageCost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDemurrageCost)
            Me.columnAmountPaidByConsignee = New Global.System.Data.DataColumn("AmountPaidByConsignee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountPaidByConsignee)
            Me.columnAmountPaidByCompany = New Global.System.Data.DataColumn("AmountPaidByCompany", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountPaidByCompany)
            Me.columnDemurrageRemarks = New Global.System.Data.DataColumn("DemurrageRemarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDemurrageRemarks)
            Me.columncepsRotation.Caption = "IDFNumber"
            Me.columnDescription.Caption = "nodeliveryreason"
            Me.columnDemurrageDatePaid.Caption = "DataColumn4"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewdtDemurragePaymentsRow() As dtDemurragePaymentsRow
            Return CType(Me.NewRow,dtDemurragePaymentsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtDemurragePaymentsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtDemurragePaymentsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtDemurragePaymentsRowChangedEvent) Is Nothing) Then
                RaiseEvent dtDemurragePaymentsRowChanged(Me, New dtDemurragePaymentsRowChangeEvent(CType(e.Row,dtDemurragePaymentsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtDemurragePaymentsRowChangingEvent) Is Nothing) Then
                RaiseEvent dtDemurragePaymentsRowChanging(Me, New dtDemurragePaymentsRowChangeEvent(CType(e.Row,dtDemurragePaymentsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtDemurragePaymentsRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtDemurragePaymentsRowDeleted(Me, New dtDemurragePaymentsRowChangeEvent(CType(e.Row,dtDemurragePaymentsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtDemurragePaymentsRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtDemurragePaymentsRowDeleting(Me, New dtDemurragePaymentsRowChangeEvent(CType(e.Row,dtDemurragePaymentsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovedtDemurragePaymentsRow(ByVal row As dtDemurragePaymentsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsTracking = New dsTracking()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "dtDemurragePaymentsDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
End Class
