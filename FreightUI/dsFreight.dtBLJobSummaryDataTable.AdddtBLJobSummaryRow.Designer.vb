Option Strict Off
Option Explicit On

Partial Public Class dsFreight
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtBLJobSummaryDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtBLJobSummaryRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AdddtBLJobSummaryRow(ByVal row As dtBLJobSummaryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AdddtBLJobSummaryRow( _
                    ByVal ETA As Date,  _
                    ByVal NoOfUnits As String,  _
                    ByVal BillOfLading As String,  _
                    ByVal loadingPort As String,  _
                    ByVal GrossWeight As String,  _
                    ByVal shipper As String,  _
                    ByVal vesselName As String,  _
                    ByVal ContainerNumber As String,  _
                    ByVal containertypename As String,  _
                    ByVal containertype As String,  _
                    ByVal cepsrotation As String,  _
                    ByVal masteruser As String,  _
                    ByVal PackageType As String,  _
                    ByVal category As String,  _
                    ByVal billofentrynumber As String,  _
                    ByVal dateendorsed As Date,  _
                    ByVal datedutypaid As Date,  _
                    ByVal idfnumber As String,  _
                    ByVal idfdate As Date,  _
                    ByVal idfdatesubmitted As Date,  _
                    ByVal idfinvoicenumber As String,  _
                    ByVal fcvrnumber As String,  _
                    ByVal fcvrdateissued As Date,  _
                    ByVal fcvrdatereceived As Date,  _
                    ByVal compliancedate As Date,  _
                    ByVal complianceofficer As String,  _
                    ByVal examinationofficer As String,  _
                    ByVal scan As String,  _
                    ByVal deliveryallowed As String,  _
                    ByVal nodeliveryreason As String,  _
                    ByVal releasedate As Date,  _
                    ByVal delivered As String,  _
                    ByVal datedelivered As Date,  _
                    ByVal clientname As String,  _
                    ByVal clientaddress As String,  _
                    ByVal clientcity As String,  _
                    ByVal clientcountry As String,  _
                    ByVal clientphone As String,  _
                    ByVal Description As String,  _
                    ByVal NoOfPkgs As String,  _
                    ByVal housebilloflading As String,  _
                    ByVal dischargePort As String,  _
                    ByVal Direction As String,  _
                    ByVal DeclarationNumber As String,  _
                    ByVal Quantity As Integer,  _
                    ByVal masterStamp As Date,  _
                    ByVal ShippingLinename As String,  _
                    ByVal Notes As String,  _
                    ByVal housestatus As String,  _
                    ByVal TrackingStatus As String,  _
                    ByVal Voyage As String,  _
                    ByVal DutyAmount As Decimal,  _
                    ByVal BoxFileNo As String,  _
                    ByVal ShippingLineCharges As Decimal,  _
                    ByVal TerminalCharges As Decimal,  _
                    ByVal ContainerMix As String,  _
                    ByVal DateDocReceived As Date,  _
                    ByVal DutyAdviceDate As Date,  _
                    ByVal comEmployeename As String,  _
                    ByVal comEmployeeLastname As String,  _
                    ByVal ComplianceBOEStatus As String,  _
                    ByVal DateDOIssued As Date,  _
                    ByVal ShippinglineReleaseDate As Date,  _
                    ByVal JobType As String,  _
                    ByVal TerminalReleaseDate As Date,  _
                    ByVal TermReleaseEmployee As String,  _
                    ByVal examEmployeename As String,  _
                    ByVal examEmployeeLastname As String,  _
                    ByVal dischargeterminalname As String,  _
                    ByVal shiplineEmployeename As String,  _
                    ByVal ShiplineEmployeeLastname As String,  _
                    ByVal DORelease As Boolean,  _
                    ByVal ReceivedBy As String,  _
                    ByVal WaybillNo As String,  _
                    ByVal IssueWithDelivery As String,  _
                    ByVal relEmployeeLastName As String,  _
                    ByVal relemployeename As String,  _
                    ByVal DataColumn1 As String,  _
                    ByVal DeliveryRemarks As String) As dtBLJobSummaryRow
            Dim rowdtBLJobSummaryRow As dtBLJobSummaryRow = CType(Me.NewRow,dtBLJobSummaryRow)
            Dim columnValuesArray() As Object = New Object() {ETA, NoOfUnits, BillOfLading, loadingPort, GrossWeight, shipper, vesselName, ContainerNumber, containertypename, containertype, cepsrotation, masteruser, PackageType, category, billofentrynumber, dateendorsed, datedutypaid, idfnumber, idfdate, idfdatesubmitted, idfinvoicenumber, fcvrnumber, fcvrdateissued, fcvrdatereceived, compliancedate, complianceofficer, examinationofficer, scan, deliveryallowed, nodeliveryreason, releasedate, delivered, datedelivered, clientname, clientaddress, clientcity, clientcountry, clientphone, Description, NoOfPkgs, housebilloflading, dischargePort, Direction, DeclarationNumber, Quantity, masterStamp, ShippingLinename, Notes, housestatus, TrackingStatus, Voyage, DutyAmount, BoxFileNo, ShippingLineCharges, TerminalCharges, ContainerMix, DateDocReceived, DutyAdviceDate, comEmployeename, comEmployeeLastname, ComplianceBOEStatus, DateDOIssued, ShippinglineReleaseDate, JobType, TerminalReleaseDate, TermReleaseEmployee, examEmployeename, examEmployeeLastname, dischargeterminalname, shiplineEmployeename, ShiplineEmployeeLastname, DORelease, ReceivedBy, WaybillNo, IssueWithDelivery, relEmployeeLastName, relemployeename, DataColumn1, DeliveryRemarks}
            rowdtBLJobSummaryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtBLJobSummaryRow)
            Return rowdtBLJobSummaryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtBLJobSummaryDataTable = CType(MyBase.Clone,dtBLJobSummaryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtBLJobSummaryDataTable()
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
            Me.columnclientname = MyBase.Columns("Clientname")
            Me.columnclientaddress = MyBase.Columns("Clientaddress")
            Me.columnclientcity = MyBase.Columns("Clientcity")
            Me.columnclientcountry = MyBase.Columns("Clientcountry")
            Me.columnclientphone = MyBase.Columns("Clientphone")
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
            Me.columnTerminalReleaseDate = MyBase.Columns("TerminalReleaseDate")
            Me.columnTermReleaseEmployee = MyBase.Columns("TermReleaseEmployee")
            Me.columnexamEmployeename = MyBase.Columns("examEmployeename")
            Me.columnexamEmployeeLastname = MyBase.Columns("examEmployeeLastname")
            Me.columndischargeterminalname = MyBase.Columns("dischargeterminalname")
            Me.columnshiplineEmployeename = MyBase.Columns("shiplineEmployeename")
            Me.columnShiplineEmployeeLastname = MyBase.Columns("ShiplineEmployeeLastname")
            Me.columnDORelease = MyBase.Columns("DORelease")
            Me.columnReceivedBy = MyBase.Columns("ReceivedBy")
            Me.columnWaybillNo = MyBase.Columns("WaybillNo")
            Me.columnIssueWithDelivery = MyBase.Columns("IssueWithDelivery")
            Me.columnrelEmployeeLastName = MyBase.Columns("relEmployeeLastName")
            Me.columnrelemployeename = MyBase.Columns("relemployeename")
            Me.columnDataColumn1 = MyBase.Columns("DataColumn1")
            Me.columnDeliveryRemarks = MyBase.Columns("DeliveryRemarks")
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
            Me.columnclientname = New Global.System.Data.DataColumn("Clientname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnclientname.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "clientname")
            Me.columnclientname.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "clientnameColumn")
            Me.columnclientname.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnclientname")
            Me.columnclientname.ExtendedProperties.Add("Generator_UserColumnName", "Clientname")
            MyBase.Columns.Add(Me.columnclientname)
            Me.columnclientaddress = New Global.System.Data.DataColumn("Clientaddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnclientaddress.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "clientaddress")
            Me.columnclientaddress.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "clientaddressColumn")
            Me.columnclientaddress.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnclientaddress")
            Me.columnclientaddress.ExtendedProperties.Add("Generator_UserColumnName", "Clientaddress")
            MyBase.Columns.Add(Me.columnclientaddress)
            Me.columnclientcity = New Global.System.Data.DataColumn("Clientcity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnclientcity.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "clientcity")
            Me.columnclientcity.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "clientcityColumn")
            Me.columnclientcity.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnclientcity")
            Me.columnclientcity.ExtendedProperties.Add("Generator_UserColumnName", "Clientcity")
            MyBase.Columns.Add(Me.columnclientcity)
            Me.columnclientcountry = New Global.System.Data.DataColumn("Clientcountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnclientcountry.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "clientcountry")
            Me.columnclientcountry.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "clientcountryColumn")
            Me.columnclientcountry.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnclientcountry")
            Me.columnclientcountry.ExtendedProperties.Add("Generator_UserColumnName", "Clientcountry")
            MyBase.Columns.Add(Me.columnclientcountry)
            Me.columnclientphone = New Global.System.Data.DataColumn("Clientphone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnclientphone.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "clientphone")
            Me.columnclientphone.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "clientphoneColumn")
            Me.columnclientphone.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnclientphone")
            Me.columnclientphone.ExtendedProperties.Add("Generator_UserColumnName", "Clientphone")
            MyBase.Columns.Add(Me.columnclientphone)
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
            Me.columnTerminalReleaseDate = New Global.System.Data.DataColumn("TerminalReleaseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminalReleaseDate)
            Me.columnTermReleaseEmployee = New Global.System.Data.DataColumn("TermReleaseEmployee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTermReleaseEmployee)
            Me.columnexamEmployeename = New Global.System.Data.DataColumn("examEmployeename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexamEmployeename)
            Me.columnexamEmployeeLastname = New Global.System.Data.DataColumn("examEmployeeLastname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexamEmployeeLastname)
            Me.columndischargeterminalname = New Global.System.Data.DataColumn("dischargeterminalname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndischargeterminalname)
            Me.columnshiplineEmployeename = New Global.System.Data.DataColumn("shiplineEmployeename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshiplineEmployeename)
            Me.columnShiplineEmployeeLastname = New Global.System.Data.DataColumn("ShiplineEmployeeLastname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShiplineEmployeeLastname)
            Me.columnDORelease = New Global.System.Data.DataColumn("DORelease", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDORelease)
            Me.columnReceivedBy = New Global.System.Data.DataColumn("ReceivedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceivedBy)
            Me.columnWaybillNo = New Global.System.Data.DataColumn("WaybillNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaybillNo)
            Me.columnIssueWithDelivery = New Global.System.Data.DataColumn("IssueWithDelivery", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssueWithDelivery)
            Me.columnrelEmployeeLastName = New Global.System.Data.DataColumn("relEmployeeLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrelEmployeeLastName)
            Me.columnrelemployeename = New Global.System.Data.DataColumn("relemployeename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrelemployeename)
            Me.columnDataColumn1 = New Global.System.Data.DataColumn("DataColumn1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataColumn1)
            Me.columnDeliveryRemarks = New Global.System.Data.DataColumn("DeliveryRemarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeliveryRemarks)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewdtBLJobSummaryRow() As dtBLJobSummaryRow
            Return CType(Me.NewRow,dtBLJobSummaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtBLJobSummaryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtBLJobSummaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtBLJobSummaryRowChangedEvent) Is Nothing) Then
                RaiseEvent dtBLJobSummaryRowChanged(Me, New dtBLJobSummaryRowChangeEvent(CType(e.Row,dtBLJobSummaryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtBLJobSummaryRowChangingEvent) Is Nothing) Then
                RaiseEvent dtBLJobSummaryRowChanging(Me, New dtBLJobSummaryRowChangeEvent(CType(e.Row,dtBLJobSummaryRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
