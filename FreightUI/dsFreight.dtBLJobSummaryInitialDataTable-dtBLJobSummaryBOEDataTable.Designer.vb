Partial Public Class dsFreight
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtBLJobSummaryInitialDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtBLJobSummaryInitialRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnETA = MyBase.Columns("ETA")
            Me.columnNoOfUnits = MyBase.Columns("NoOfUnits")
            Me.columnBillOfLading = MyBase.Columns("BillOfLading")
            Me.columnloadingPort = MyBase.Columns("loadingPort")
            Me.columnGrossWeight = MyBase.Columns("GrossWeight")
            Me.columnshipper = MyBase.Columns("shipper")
            Me.columnvesselName = MyBase.Columns("vesselName")
            Me.columnContainerNumber = MyBase.Columns("ContainerNumber")
            Me.columncontainertypename = MyBase.Columns("containertypename")
            Me.columncontainertype = MyBase.Columns("containertype")
            Me.columncepsrotation = MyBase.Columns("cepsrotation")
            Me.columnmasteruser = MyBase.Columns("masteruser")
            Me.columnPackageType = MyBase.Columns("PackageType")
            Me.columncategory = MyBase.Columns("category")
            Me.columnbillofentrynumber = MyBase.Columns("billofentrynumber")
            Me.columndateendorsed = MyBase.Columns("dateendorsed")
            Me.columndatedutypaid = MyBase.Columns("datedutypaid")
            Me.columnidfnumber = MyBase.Columns("idfnumber")
            Me.columnidfdate = MyBase.Columns("idfdate")
            Me.columnidfdatesubmitted = MyBase.Columns("idfdatesubmitted")
            Me.columnidfinvoicenumber = MyBase.Columns("idfinvoicenumber")
            Me.columnfcvrnumber = MyBase.Columns("fcvrnumber")
            Me.columnfcvrdateissued = MyBase.Columns("fcvrdateissued")
            Me.columnfcvrdatereceived = MyBase.Columns("fcvrdatereceived")
            Me.columncompliancedate = MyBase.Columns("compliancedate")
            Me.columncomplianceofficer = MyBase.Columns("complianceofficer")
            Me.columnexaminationofficer = MyBase.Columns("examinationofficer")
            Me.columnscan = MyBase.Columns("scan")
            Me.columndeliveryallowed = MyBase.Columns("deliveryallowed")
            Me.columnnodeliveryreason = MyBase.Columns("nodeliveryreason")
            Me.columnreleasedate = MyBase.Columns("releasedate")
            Me.columndelivered = MyBase.Columns("delivered")
            Me.columndatedelivered = MyBase.Columns("datedelivered")
            Me.columnClientname = MyBase.Columns("Clientname")
            Me.columnClientaddress = MyBase.Columns("Clientaddress")
            Me.columnClientcity = MyBase.Columns("Clientcity")
            Me.columnClientcountry = MyBase.Columns("Clientcountry")
            Me.columnClientphone = MyBase.Columns("Clientphone")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnNoOfPkgs = MyBase.Columns("NoOfPkgs")
            Me.columnhousebilloflading = MyBase.Columns("housebilloflading")
            Me.columndischargePort = MyBase.Columns("dischargePort")
            Me.columnDirection = MyBase.Columns("Direction")
            Me.columnDeclarationNumber = MyBase.Columns("DeclarationNumber")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnmasterStamp = MyBase.Columns("masterStamp")
            Me.columnShippingLinename = MyBase.Columns("ShippingLinename")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnhousestatus = MyBase.Columns("housestatus")
            Me.columnTrackingStatus = MyBase.Columns("TrackingStatus")
            Me.columnVoyage = MyBase.Columns("Voyage")
            Me.columnDutyAmount = MyBase.Columns("DutyAmount")
            Me.columnBoxFileNo = MyBase.Columns("BoxFileNo")
            Me.columnShippingLineCharges = MyBase.Columns("ShippingLineCharges")
            Me.columnTerminalCharges = MyBase.Columns("TerminalCharges")
            Me.columnContainerMix = MyBase.Columns("ContainerMix")
            Me.columnDateDocReceived = MyBase.Columns("DateDocReceived")
            Me.columnDutyAdviceDate = MyBase.Columns("DutyAdviceDate")
            Me.columncomEmployeename = MyBase.Columns("comEmployeename")
            Me.columncomEmployeeLastname = MyBase.Columns("comEmployeeLastname")
            Me.columnComplianceBOEStatus = MyBase.Columns("ComplianceBOEStatus")
            Me.columnDateDOIssued = MyBase.Columns("DateDOIssued")
            Me.columnShippinglineReleaseDate = MyBase.Columns("ShippinglineReleaseDate")
            Me.columnJobType = MyBase.Columns("JobType")
            Me.columnIncompleteIDF = MyBase.Columns("IncompleteIDF")
            Me.columnDocumentName = MyBase.Columns("DocumentName")
            Me.columnDateFinalDocumentsReceived = MyBase.Columns("DateFinalDocumentsReceived")
            Me.columnDateBLSentForIDF = MyBase.Columns("DateBLSentForIDF")
            Me.columnBLRemarks = MyBase.Columns("BLRemarks")
            Me.columnBLStatus = MyBase.Columns("BLStatus")
            Me.columnF40FT = MyBase.Columns("F40FT")
            Me.columnT20FT = MyBase.Columns("T20FT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnETA = New Global.System.Data.DataColumn("ETA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETA)
            Me.columnNoOfUnits = New Global.System.Data.DataColumn("NoOfUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoOfUnits)
            Me.columnBillOfLading = New Global.System.Data.DataColumn("BillOfLading", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillOfLading)
            Me.columnloadingPort = New Global.System.Data.DataColumn("loadingPort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnloadingPort)
            Me.columnGrossWeight = New Global.System.Data.DataColumn("GrossWeight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossWeight)
            Me.columnshipper = New Global.System.Data.DataColumn("shipper", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshipper)
            Me.columnvesselName = New Global.System.Data.DataColumn("vesselName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvesselName)
            Me.columnContainerNumber = New Global.System.Data.DataColumn("ContainerNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContainerNumber)
            Me.columncontainertypename = New Global.System.Data.DataColumn("containertypename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontainertypename)
            Me.columncontainertype = New Global.System.Data.DataColumn("containertype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontainertype)
            Me.columncepsrotation = New Global.System.Data.DataColumn("cepsrotation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncepsrotation)
            Me.columnmasteruser = New Global.System.Data.DataColumn("masteruser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmasteruser)
            Me.columnPackageType = New Global.System.Data.DataColumn("PackageType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPackageType)
            Me.columncategory = New Global.System.Data.DataColumn("category", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncategory)
            Me.columnbillofentrynumber = New Global.System.Data.DataColumn("billofentrynumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbillofentrynumber)
            Me.columndateendorsed = New Global.System.Data.DataColumn("dateendorsed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndateendorsed)
            Me.columndatedutypaid = New Global.System.Data.DataColumn("datedutypaid", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatedutypaid)
            Me.columnidfnumber = New Global.System.Data.DataColumn("idfnumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidfnumber)
            Me.columnidfdate = New Global.System.Data.DataColumn("idfdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidfdate)
            Me.columnidfdatesubmitted = New Global.System.Data.DataColumn("idfdatesubmitted", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidfdatesubmitted)
            Me.columnidfinvoicenumber = New Global.System.Data.DataColumn("idfinvoicenumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidfinvoicenumber)
            Me.columnfcvrnumber = New Global.System.Data.DataColumn("fcvrnumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfcvrnumber)
            Me.columnfcvrdateissued = New Global.System.Data.DataColumn("fcvrdateissued", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfcvrdateissued)
            Me.columnfcvrdatereceived = New Global.System.Data.DataColumn("fcvrdatereceived", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfcvrdatereceived)
            Me.columncompliancedate = New Global.System.Data.DataColumn("compliancedate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncompliancedate)
            Me.columncomplianceofficer = New Global.System.Data.DataColumn("complianceofficer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomplianceofficer)
            Me.columnexaminationofficer = New Global.System.Data.DataColumn("examinationofficer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexaminationofficer)
            Me.columnscan = New Global.System.Data.DataColumn("scan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnscan)
            Me.columndeliveryallowed = New Global.System.Data.DataColumn("deliveryallowed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeliveryallowed)
            Me.columnnodeliveryreason = New Global.System.Data.DataColumn("nodeliveryreason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnodeliveryreason)
            Me.columnreleasedate = New Global.System.Data.DataColumn("releasedate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreleasedate)
            Me.columndelivered = New Global.System.Data.DataColumn("delivered", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndelivered)
            Me.columndatedelivered = New Global.System.Data.DataColumn("datedelivered", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatedelivered)
            Me.columnClientname = New Global.System.Data.DataColumn("Clientname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientname)
            Me.columnClientaddress = New Global.System.Data.DataColumn("Clientaddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientaddress)
            Me.columnClientcity = New Global.System.Data.DataColumn("Clientcity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientcity)
            Me.columnClientcountry = New Global.System.Data.DataColumn("Clientcountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientcountry)
            Me.columnClientphone = New Global.System.Data.DataColumn("Clientphone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientphone)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnNoOfPkgs = New Global.System.Data.DataColumn("NoOfPkgs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoOfPkgs)
            Me.columnhousebilloflading = New Global.System.Data.DataColumn("housebilloflading", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhousebilloflading)
            Me.columndischargePort = New Global.System.Data.DataColumn("dischargePort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndischargePort)
            Me.columnDirection = New Global.System.Data.DataColumn("Direction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirection)
            Me.columnDeclarationNumber = New Global.System.Data.DataColumn("DeclarationNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclarationNumber)
            Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            Me.columnmasterStamp = New Global.System.Data.DataColumn("masterStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmasterStamp)
            Me.columnShippingLinename = New Global.System.Data.DataColumn("ShippingLinename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShippingLinename)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnhousestatus = New Global.System.Data.DataColumn("housestatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhousestatus)
            Me.columnTrackingStatus = New Global.System.Data.DataColumn("TrackingStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrackingStatus)
            Me.columnVoyage = New Global.System.Data.DataColumn("Voyage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoyage)
            Me.columnDutyAmount = New Global.System.Data.DataColumn("DutyAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDutyAmount)
            Me.columnBoxFileNo = New Global.System.Data.DataColumn("BoxFileNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoxFileNo)
            Me.columnShippingLineCharges = New Global.System.Data.DataColumn("ShippingLineCharges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShippingLineCharges)
            Me.columnTerminalCharges = New Global.System.Data.DataColumn("TerminalCharges", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminalCharges)
            Me.columnContainerMix = New Global.System.Data.DataColumn("ContainerMix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContainerMix)
            Me.columnDateDocReceived = New Global.System.Data.DataColumn("DateDocReceived", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateDocReceived)
            Me.columnDutyAdviceDate = New Global.System.Data.DataColumn("DutyAdviceDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDutyAdviceDate)
            Me.columncomEmployeename = New Global.System.Data.DataColumn("comEmployeename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomEmployeename)
            Me.columncomEmployeeLastname = New Global.System.Data.DataColumn("comEmployeeLastname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomEmployeeLastname)
            Me.columnComplianceBOEStatus = New Global.System.Data.DataColumn("ComplianceBOEStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplianceBOEStatus)
            Me.columnDateDOIssued = New Global.System.Data.DataColumn("DateDOIssued", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateDOIssued)
            Me.columnShippinglineReleaseDate = New Global.System.Data.DataColumn("ShippinglineReleaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShippinglineReleaseDate)
            Me.columnJobType = New Global.System.Data.DataColumn("JobType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobType)
            Me.columnIncompleteIDF = New Global.System.Data.DataColumn("IncompleteIDF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncompleteIDF)
            Me.columnDocumentName = New Global.System.Data.DataColumn("DocumentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentName)
            Me.columnDateFinalDocumentsReceived = New Global.System.Data.DataColumn("DateFinalDocumentsReceived", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateFinalDocumentsReceived)
            Me.columnDateBLSentForIDF = New Global.System.Data.DataColumn("DateBLSentForIDF", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateBLSentForIDF)
            Me.columnBLRemarks = New Global.System.Data.DataColumn("BLRemarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBLRemarks)
            Me.columnBLStatus = New Global.System.Data.DataColumn("BLStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBLStatus)
            Me.columnF40FT = New Global.System.Data.DataColumn("F40FT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF40FT)
            Me.columnT20FT = New Global.System.Data.DataColumn("T20FT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT20FT)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewdtBLJobSummaryInitialRow() As dtBLJobSummaryInitialRow
            Return CType(Me.NewRow,dtBLJobSummaryInitialRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtBLJobSummaryInitialRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtBLJobSummaryInitialRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtBLJobSummaryInitialRowChanged(Me, New dtBLJobSummaryInitialRowChangeEvent(CType(e.Row,dtBLJobSummaryInitialRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtBLJobSummaryInitialRowChanging(Me, New dtBLJobSummaryInitialRowChangeEvent(CType(e.Row,dtBLJobSummaryInitialRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtBLJobSummaryInitialRowDeleted(Me, New dtBLJobSummaryInitialRowChangeEvent(CType(e.Row,dtBLJobSummaryInitialRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtBLJobSummaryInitialRowDeleting(Me, New dtBLJobSummaryInitialRowChangeEvent(CType(e.Row,dtBLJobSummaryInitialRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovedtBLJobSummaryInitialRow(ByVal row As dtBLJobSummaryInitialRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsFreight = New dsFreight()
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
            attribute2.FixedValue = "dtBLJobSummaryInitialDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtBLJobSummaryBOEDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtBLJobSummaryBOERow)
        
        Private columnETA As Global.System.Data.DataColumn
        
        Private columnNoOfUnits As Global.System.Data.DataColumn
        
        Private columnBillOfLading As Global.System.Data.DataColumn
        
        Private columnloadingPort As Global.System.Data.DataColumn
        
        Private columnGrossWeight As Global.System.Data.DataColumn
        
        Private columnshipper As Global.System.Data.DataColumn
        
        Private columnvesselName As Global.System.Data.DataColumn
        
        Private columnContainerNumber As Global.System.Data.DataColumn
        
        Private columncontainertypename As Global.System.Data.DataColumn
        
        Private columncontainertype As Global.System.Data.DataColumn
        
        Private columncepsrotation As Global.System.Data.DataColumn
        
        Private columnmasteruser As Global.System.Data.DataColumn
        
        Private columnPackageType As Global.System.Data.DataColumn
        
        Private columncategory As Global.System.Data.DataColumn
        
        Private columnbillofentrynumber As Global.System.Data.DataColumn
        
        Private columndateendorsed As Global.System.Data.DataColumn
        
        Private columndatedutypaid As Global.System.Data.DataColumn
        
        Private columnidfnumber As Global.System.Data.DataColumn
        
        Private columnidfdate As Global.System.Data.DataColumn
        
        Private columnidfdatesubmitted As Global.System.Data.DataColumn
        
        Private columnidfinvoicenumber As Global.System.Data.DataColumn
        
        Private columnfcvrnumber As Global.System.Data.DataColumn
        
        Private columnfcvrdateissued As Global.System.Data.DataColumn
        
        Private columnfcvrdatereceived As Global.System.Data.DataColumn
        
        Private columncompliancedate As Global.System.Data.DataColumn
        
        Private columncomplianceofficer As Global.System.Data.DataColumn
        
        Private columnexaminationofficer As Global.System.Data.DataColumn
        
        Private columnscan As Global.System.Data.DataColumn
        
        Private columndeliveryallowed As Global.System.Data.DataColumn
        
        Private columnnodeliveryreason As Global.System.Data.DataColumn
        
        Private columnreleasedate As Global.System.Data.DataColumn
        
        Private columndelivered As Global.System.Data.DataColumn
        
        Private columndatedelivered As Global.System.Data.DataColumn
        
        Private columnClientname As Global.System.Data.DataColumn
        
        Private columnClientaddress As Global.System.Data.DataColumn
        
        Private columnClientcity As Global.System.Data.DataColumn
        
        Private columnClientcountry As Global.System.Data.DataColumn
        
        Private columnClientphone As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnNoOfPkgs As Global.System.Data.DataColumn
        
        Private columnhousebilloflading As Global.System.Data.DataColumn
        
        Private columndischargePort As Global.System.Data.DataColumn
        
        Private columnDirection As Global.System.Data.DataColumn
        
        Private columnDeclarationNumber As Global.System.Data.DataColumn
        
        Private columnQuantity As Global.System.Data.DataColumn
        
        Private columnmasterStamp As Global.System.Data.DataColumn
        
        Private columnShippingLinename As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnhousestatus As Global.System.Data.DataColumn
        
        Private columnTrackingStatus As Global.System.Data.DataColumn
        
        Private columnVoyage As Global.System.Data.DataColumn
        
        Private columnDutyAmount As Global.System.Data.DataColumn
        
        Private columnBoxFileNo As Global.System.Data.DataColumn
        
        Private columnShippingLineCharges As Global.System.Data.DataColumn
        
        Private columnTerminalCharges As Global.System.Data.DataColumn
        
        Private columnContainerMix As Global.System.Data.DataColumn
        
        Private columnDateDocReceived As Global.System.Data.DataColumn
        
        Private columnDutyAdviceDate As Global.System.Data.DataColumn
        
        Private columncomEmployeename As Global.System.Data.DataColumn
        
        Private columncomEmployeeLastname As Global.System.Data.DataColumn
        
        Private columnComplianceBOEStatus As Global.System.Data.DataColumn
        
        Private columnDateDOIssued As Global.System.Data.DataColumn
        
        Private columnShippinglineReleaseDate As Global.System.Data.DataColumn
        
        Private columnJobType As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtBLJobSummaryBOE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtBLJobSummaryBOERowChanging As dtBLJobSummaryBOERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtBLJobSummaryBOERowChanged As dtBLJobSummaryBOERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtBLJobSummaryBOERowDeleting As dtBLJobSummaryBOERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtBLJobSummaryBOERowDeleted As dtBLJobSummaryBOERowChangeEventHandler
        
    End Class
    
End Class
