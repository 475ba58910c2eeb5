Option Strict Off
Option Explicit On

Partial Public Class dsFreight
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtBLJobSummaryItemsAtTerminalDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtBLJobSummaryItemsAtTerminalRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ComplianceBOEStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplianceBOEStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DateDOIssuedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateDOIssued
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShippinglineReleaseDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShippinglineReleaseDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property JobTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property examEmployeeLastnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexamEmployeeLastname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property examEmployeenameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexamEmployeename
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property delEmployeeLastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelEmployeeLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property delEmployeenameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelEmployeename
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property T20FTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnT20FT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property F40FTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF40FT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CAR_LCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAR_LCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dischargeterminalnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndischargeterminalname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClearingStageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClearingStage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EmployeeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployeeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShipLineEmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipLineEmployee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CriticalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCritical
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLCL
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtBLJobSummaryItemsAtTerminalRow
            Get
                Return CType(Me.Rows(index),dtBLJobSummaryItemsAtTerminalRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AdddtBLJobSummaryItemsAtTerminalRow(ByVal row As dtBLJobSummaryItemsAtTerminalRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AdddtBLJobSummaryItemsAtTerminalRow( _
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
                    ByVal Clientname As String,  _
                    ByVal Clientaddress As String,  _
                    ByVal Clientcity As String,  _
                    ByVal Clientcountry As String,  _
                    ByVal Clientphone As String,  _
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
                    ByVal examEmployeeLastname As String,  _
                    ByVal examEmployeename As String,  _
                    ByVal delEmployeeLastName As String,  _
                    ByVal delEmployeename As String,  _
                    ByVal T20FT As Integer,  _
                    ByVal F40FT As Integer,  _
                    ByVal CAR_LCL As Integer,  _
                    ByVal dischargeterminalname As String,  _
                    ByVal ClearingStage As String,  _
                    ByVal EmployeeName As String,  _
                    ByVal ShipLineEmployee As String,  _
                    ByVal Critical As Short,  _
                    ByVal LCL As Integer) As dtBLJobSummaryItemsAtTerminalRow
            Dim rowdtBLJobSummaryItemsAtTerminalRow As dtBLJobSummaryItemsAtTerminalRow = CType(Me.NewRow,dtBLJobSummaryItemsAtTerminalRow)
            Dim columnValuesArray() As Object = New Object() {ETA, NoOfUnits, BillOfLading, loadingPort, GrossWeight, shipper, vesselName, ContainerNumber, containertypename, containertype, cepsrotation, masteruser, PackageType, category, billofentrynumber, dateendorsed, datedutypaid, idfnumber, idfdate, idfdatesubmitted, idfinvoicenumber, fcvrnumber, fcvrdateissued, fcvrdatereceived, compliancedate, complianceofficer, examinationofficer, scan, deliveryallowed, nodeliveryreason, releasedate, delivered, datedelivered, Clientname, Clientaddress, Clientcity, Clientcountry, Clientphone, Description, NoOfPkgs, housebilloflading, dischargePort, Direction, DeclarationNumber, Quantity, masterStamp, ShippingLinename, Notes, housestatus, TrackingStatus, Voyage, DutyAmount, BoxFileNo, ShippingLineCharges, TerminalCharges, ContainerMix, DateDocReceived, DutyAdviceDate, comEmployeename, comEmployeeLastname, ComplianceBOEStatus, DateDOIssued, ShippinglineReleaseDate, JobType, examEmployeeLastname, examEmployeename, delEmployeeLastName, delEmployeename, T20FT, F40FT, CAR_LCL, dischargeterminalname, ClearingStage, EmployeeName, ShipLineEmployee, Critical, LCL}
            rowdtBLJobSummaryItemsAtTerminalRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtBLJobSummaryItemsAtTerminalRow)
            Return rowdtBLJobSummaryItemsAtTerminalRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtBLJobSummaryItemsAtTerminalDataTable = CType(MyBase.Clone,dtBLJobSummaryItemsAtTerminalDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtBLJobSummaryItemsAtTerminalDataTable()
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
            Me.columndelEmployeeLastName = MyBase.Columns("delEmployeeLastName")
            Me.columndelEmployeename = MyBase.Columns("delEmployeename")
            Me.columnT20FT = MyBase.Columns("T20FT")
            Me.columnF40FT = MyBase.Columns("F40FT")
            Me.columnCAR_LCL = MyBase.Columns("CAR_LCL")
            Me.columndischargeterminalname = MyBase.Columns("dischargeterminalname")
            Me.columnClearingStage = MyBase.Columns("ClearingStage")
            Me.columnEmployeeName = MyBase.Columns("EmployeeName")
            Me.columnShipLineEmployee = MyBase.Columns("ShipLineEmployee")
            Me.columnCritical = MyBase.Columns("Critical")
            Me.columnLCL = MyBase.Columns("LCL")
        End Sub
        
    End Class
    
End Class
