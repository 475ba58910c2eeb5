Partial Public Class dsFreight
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtBLJobSummaryShippingLineReleaseDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtBLJobSummaryShippingLineReleaseRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtBLJobSummaryShippingLineReleaseDataTable()
        End Function
        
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
            Me.columnexamEmployeeLastname = MyBase.Columns("examEmployeeLastname")
            Me.columnexamEmployeename = MyBase.Columns("examEmployeename")
            Me._columncomEmployeeLastName = MyBase.Columns("comEmployeeLastName")
            Me._columncomemployeename = MyBase.Columns("comemployeename")
            Me.columnT20FT = MyBase.Columns("T20FT")
            Me.columnF40FT = MyBase.Columns("F40FT")
            Me.columnCAR_LCL = MyBase.Columns("CAR_LCL")
            Me.columndischargeterminalname = MyBase.Columns("dischargeterminalname")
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
            Me.columnexamEmployeeLastname = New Global.System.Data.DataColumn("examEmployeeLastname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexamEmployeeLastname)
            Me.columnexamEmployeename = New Global.System.Data.DataColumn("examEmployeename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexamEmployeename)
            Me._columncomEmployeeLastName = New Global.System.Data.DataColumn("comEmployeeLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columncomEmployeeLastName.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_comEmployeeLastName")
            Me._columncomEmployeeLastName.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_comEmployeeLastNameColumn")
            Me._columncomEmployeeLastName.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columncomEmployeeLastName")
            Me._columncomEmployeeLastName.ExtendedProperties.Add("Generator_UserColumnName", "comEmployeeLastName")
            MyBase.Columns.Add(Me._columncomEmployeeLastName)
            Me._columncomemployeename = New Global.System.Data.DataColumn("comemployeename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columncomemployeename.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_comemployeename")
            Me._columncomemployeename.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_comemployeenameColumn")
            Me._columncomemployeename.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columncomemployeename")
            Me._columncomemployeename.ExtendedProperties.Add("Generator_UserColumnName", "comemployeename")
            MyBase.Columns.Add(Me._columncomemployeename)
            Me.columnT20FT = New Global.System.Data.DataColumn("T20FT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT20FT)
            Me.columnF40FT = New Global.System.Data.DataColumn("F40FT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF40FT)
            Me.columnCAR_LCL = New Global.System.Data.DataColumn("CAR_LCL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAR_LCL)
            Me.columndischargeterminalname = New Global.System.Data.DataColumn("dischargeterminalname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndischargeterminalname)
            Me._columncomEmployeeLastName.Caption = "relEmployeeLastName"
            Me._columncomemployeename.Caption = "relemployeename"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewdtBLJobSummaryShippingLineReleaseRow() As dtBLJobSummaryShippingLineReleaseRow
            Return CType(Me.NewRow,dtBLJobSummaryShippingLineReleaseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtBLJobSummaryShippingLineReleaseRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtBLJobSummaryShippingLineReleaseRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtBLJobSummaryShippingLineReleaseRowChangedEvent) Is Nothing) Then
                RaiseEvent dtBLJobSummaryShippingLineReleaseRowChanged(Me, New dtBLJobSummaryShippingLineReleaseRowChangeEvent(CType(e.Row,dtBLJobSummaryShippingLineReleaseRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtBLJobSummaryShippingLineReleaseRowChangingEvent) Is Nothing) Then
                RaiseEvent dtBLJobSummaryShippingLineReleaseRowChanging(Me, New dtBLJobSummaryShippingLineReleaseRowChangeEvent(CType(e.Row,dtBLJobSummaryShippingLineReleaseRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtBLJobSummaryShippingLineReleaseRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtBLJobSummaryShippingLineReleaseRowDeleted(Me, New dtBLJobSummaryShippingLineReleaseRowChangeEvent(CType(e.Row,dtBLJobSummaryShippingLineReleaseRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtBLJobSummaryShippingLineReleaseRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtBLJobSummaryShippingLineReleaseRowDeleting(Me, New dtBLJobSummaryShippingLineReleaseRowChangeEvent(CType(e.Row,dtBLJobSummaryShippingLineReleaseRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovedtBLJobSummaryShippingLineReleaseRow(ByVal row As dtBLJobSummaryShippingLineReleaseRow)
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
            attribute2.FixedValue = "dtBLJobSummaryShippingLineReleaseDataTable"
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
