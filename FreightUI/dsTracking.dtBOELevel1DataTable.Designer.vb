Option Strict Off
Option Explicit On

Partial Public Class dsTracking
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtBOELevel1DataTable
        Inherits Global.System.Data.TypedTableBase(Of dtBOELevel1Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property F40FTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnF40FT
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
        Public ReadOnly Property DateDocReceivedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateDocReceived
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DirectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDirection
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
        Public ReadOnly Property VesselNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVesselName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SailingDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSailingDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HouseStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHouseStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OffenceReasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOffenceReason
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CurrencyRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrencyRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FOBCurrencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOBCurrency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OffenseDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOffenseDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DutyDifferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDutyDifference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PenaltyRaisedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenaltyRaised
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DutyAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDutyAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DeptNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeptName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReferenceNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferenceNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fshippingagentnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfshippingagentname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property masterStampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmasterStamp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idfdatesubmittedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidfdatesubmitted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CCVRDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCCVRDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property datedeliveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatedelivered
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TwentyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTwenty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FortyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForty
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DutyPaidByEntityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDutyPaidByEntity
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtBOELevel1Row
            Get
                Return CType(Me.Rows(index),dtBOELevel1Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtBOELevel1RowChanging As dtBOELevel1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtBOELevel1RowChanged As dtBOELevel1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtBOELevel1RowDeleting As dtBOELevel1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtBOELevel1RowDeleted As dtBOELevel1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AdddtBOELevel1Row(ByVal row As dtBOELevel1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AdddtBOELevel1Row( _
                    ByVal Stamp As Date,  _
                    ByVal BillOfLading As String,  _
                    ByVal ContainerNumber As String,  _
                    ByVal ETA As Date,  _
                    ByVal NoOfUnits As String,  _
                    ByVal billofentrynumber As String,  _
                    ByVal datedutypaid As Date,  _
                    ByVal sealNumber As String,  _
                    ByVal ClientName As String,  _
                    ByVal CEPSRotation As String,  _
                    ByVal dateEndorsed As Date,  _
                    ByVal ShippingLinename As String,  _
                    ByVal terminalName As String,  _
                    ByVal rotationdate As Date,  _
                    ByVal BOERemarks As String,  _
                    ByVal TrackingStatus As String,  _
                    ByVal housebilloflading As String,  _
                    ByVal ContainerMix As String,  _
                    ByVal Description As String,  _
                    ByVal OfficeTrackingNo As String,  _
                    ByVal DutyAdviceDate As Date,  _
                    ByVal TUEs As Integer,  _
                    ByVal F40FT As Integer,  _
                    ByVal T20FT As Integer,  _
                    ByVal DateDocReceived As Date,  _
                    ByVal Direction As String,  _
                    ByVal JobType As String,  _
                    ByVal VesselName As String,  _
                    ByVal SailingDate As Date,  _
                    ByVal HouseStatus As String,  _
                    ByVal OffenceReason As String,  _
                    ByVal CurrencyRate As Decimal,  _
                    ByVal FOBCurrency As String,  _
                    ByVal FOB As Decimal,  _
                    ByVal OffenseDate As Date,  _
                    ByVal DutyDifference As String,  _
                    ByVal PenaltyRaised As String,  _
                    ByVal DutyAmount As Decimal,  _
                    ByVal DeptName As String,  _
                    ByVal ReferenceNumber As String,  _
                    ByVal fshippingagentname As String,  _
                    ByVal masterStamp As Date,  _
                    ByVal idfdatesubmitted As Date,  _
                    ByVal CCVRDate As Date,  _
                    ByVal datedelivered As Date,  _
                    ByVal Twenty As Integer,  _
                    ByVal Forty As Integer,  _
                    ByVal LCL As Integer,  _
                    ByVal DutyPaidByEntity As String) As dtBOELevel1Row
            Dim rowdtBOELevel1Row As dtBOELevel1Row = CType(Me.NewRow,dtBOELevel1Row)
            Dim columnValuesArray() As Object = New Object() {Stamp, BillOfLading, ContainerNumber, ETA, NoOfUnits, billofentrynumber, datedutypaid, sealNumber, ClientName, CEPSRotation, dateEndorsed, ShippingLinename, terminalName, rotationdate, BOERemarks, TrackingStatus, housebilloflading, ContainerMix, Description, OfficeTrackingNo, DutyAdviceDate, TUEs, F40FT, T20FT, DateDocReceived, Direction, JobType, VesselName, SailingDate, HouseStatus, OffenceReason, CurrencyRate, FOBCurrency, FOB, OffenseDate, DutyDifference, PenaltyRaised, DutyAmount, DeptName, ReferenceNumber, fshippingagentname, masterStamp, idfdatesubmitted, CCVRDate, datedelivered, Twenty, Forty, LCL, DutyPaidByEntity}
            rowdtBOELevel1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtBOELevel1Row)
            Return rowdtBOELevel1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtBOELevel1DataTable = CType(MyBase.Clone,dtBOELevel1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtBOELevel1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnBillOfLading = MyBase.Columns("BillOfLading")
            Me.columnContainerNumber = MyBase.Columns("ContainerNumber")
            Me.columnETA = MyBase.Columns("ETA")
            Me.columnNoOfUnits = MyBase.Columns("NoOfUnits")
            Me.columnbillofentrynumber = MyBase.Columns("billofentrynumber")
            Me.columndatedutypaid = MyBase.Columns("datedutypaid")
            Me.columnsealNumber = MyBase.Columns("sealNumber")
            Me.columnClientName = MyBase.Columns("ClientName")
            Me.columnCEPSRotation = MyBase.Columns("CEPSRotation")
            Me.columndateEndorsed = MyBase.Columns("dateEndorsed")
            Me.columnShippingLinename = MyBase.Columns("ShippingLinename")
            Me.columnterminalName = MyBase.Columns("terminalName")
            Me.columnrotationdate = MyBase.Columns("rotationdate")
            Me.columnBOERemarks = MyBase.Columns("BOERemarks")
            Me.columnTrackingStatus = MyBase.Columns("TrackingStatus")
            Me.columnhousebilloflading = MyBase.Columns("housebilloflading")
            Me.columnContainerMix = MyBase.Columns("ContainerMix")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnOfficeTrackingNo = MyBase.Columns("OfficeTrackingNo")
            Me.columnDutyAdviceDate = MyBase.Columns("DutyAdviceDate")
            Me.columnTUEs = MyBase.Columns("TUEs")
            Me.columnF40FT = MyBase.Columns("F40FT")
            Me.columnT20FT = MyBase.Columns("T20FT")
            Me.columnDateDocReceived = MyBase.Columns("DateDocReceived")
            Me.columnDirection = MyBase.Columns("Direction")
            Me.columnJobType = MyBase.Columns("JobType")
            Me.columnVesselName = MyBase.Columns("VesselName")
            Me.columnSailingDate = MyBase.Columns("SailingDate")
            Me.columnHouseStatus = MyBase.Columns("HouseStatus")
            Me.columnOffenceReason = MyBase.Columns("OffenceReason")
            Me.columnCurrencyRate = MyBase.Columns("CurrencyRate")
            Me.columnFOBCurrency = MyBase.Columns("FOBCurrency")
            Me.columnFOB = MyBase.Columns("FOB")
            Me.columnOffenseDate = MyBase.Columns("OffenseDate")
            Me.columnDutyDifference = MyBase.Columns("DutyDifference")
            Me.columnPenaltyRaised = MyBase.Columns("PenaltyRaised")
            Me.columnDutyAmount = MyBase.Columns("DutyAmount")
            Me.columnDeptName = MyBase.Columns("DeptName")
            Me.columnReferenceNumber = MyBase.Columns("ReferenceNumber")
            Me.columnfshippingagentname = MyBase.Columns("fshippingagentname")
            Me.columnmasterStamp = MyBase.Columns("masterStamp")
            Me.columnidfdatesubmitted = MyBase.Columns("idfdatesubmitted")
            Me.columnCCVRDate = MyBase.Columns("CCVRDate")
            Me.columndatedelivered = MyBase.Columns("datedelivered")
            Me.columnTwenty = MyBase.Columns("Twenty")
            Me.columnForty = MyBase.Columns("Forty")
            Me.columnLCL = MyBase.Columns("LCL")
            Me.columnDutyPaidByEntity = MyBase.Columns("DutyPaidByEntity")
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
            Me.columnETA = New Global.System.Data.DataColumn("ETA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETA)
            Me.columnNoOfUnits = New Global.System.Data.DataColumn("NoOfUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoOfUnits)
            Me.columnbillofentrynumber = New Global.System.Data.DataColumn("billofentrynumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbillofentrynumber)
            Me.columndatedutypaid = New Global.System.Data.DataColumn("datedutypaid", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatedutypaid)
            Me.columnsealNumber = New Global.System.Data.DataColumn("sealNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsealNumber)
            Me.columnClientName = New Global.System.Data.DataColumn("ClientName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientName)
            Me.columnCEPSRotation = New Global.System.Data.DataColumn("CEPSRotation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCEPSRotation)
            Me.columndateEndorsed = New Global.System.Data.DataColumn("dateEndorsed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndateEndorsed)
            Me.columnShippingLinename = New Global.System.Data.DataColumn("ShippingLinename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShippingLinename)
            Me.columnterminalName = New Global.System.Data.DataColumn("terminalName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterminalName)
            Me.columnrotationdate = New Global.System.Data.DataColumn("rotationdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrotationdate)
            Me.columnBOERemarks = New Global.System.Data.DataColumn("BOERemarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOERemarks)
            Me.columnTrackingStatus = New Global.System.Data.DataColumn("TrackingStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrackingStatus)
            Me.columnhousebilloflading = New Global.System.Data.DataColumn("housebilloflading", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhousebilloflading)
            Me.columnContainerMix = New Global.System.Data.DataColumn("ContainerMix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContainerMix)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnOfficeTrackingNo = New Global.System.Data.DataColumn("OfficeTrackingNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOfficeTrackingNo)
            Me.columnDutyAdviceDate = New Global.System.Data.DataColumn("DutyAdviceDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDutyAdviceDate)
            Me.columnTUEs = New Global.System.Data.DataColumn("TUEs", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTUEs)
            Me.columnF40FT = New Global.System.Data.DataColumn("F40FT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF40FT)
            Me.columnT20FT = New Global.System.Data.DataColumn("T20FT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT20FT)
            Me.columnDateDocReceived = New Global.System.Data.DataColumn("DateDocReceived", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateDocReceived)
            Me.columnDirection = New Global.System.Data.DataColumn("Direction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirection)
            Me.columnJobType = New Global.System.Data.DataColumn("JobType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobType)
            Me.columnVesselName = New Global.System.Data.DataColumn("VesselName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVesselName)
            Me.columnSailingDate = New Global.System.Data.DataColumn("SailingDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSailingDate)
            Me.columnHouseStatus = New Global.System.Data.DataColumn("HouseStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHouseStatus)
            Me.columnOffenceReason = New Global.System.Data.DataColumn("OffenceReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOffenceReason)
            Me.columnCurrencyRate = New Global.System.Data.DataColumn("CurrencyRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyRate)
            Me.columnFOBCurrency = New Global.System.Data.DataColumn("FOBCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOBCurrency)
            Me.columnFOB = New Global.System.Data.DataColumn("FOB", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFOB)
            Me.columnOffenseDate = New Global.System.Data.DataColumn("OffenseDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOffenseDate)
            Me.columnDutyDifference = New Global.System.Data.DataColumn("DutyDifference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDutyDifference)
            Me.columnPenaltyRaised = New Global.System.Data.DataColumn("PenaltyRaised", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPenaltyRaised)
            Me.columnDutyAmount = New Global.System.Data.DataColumn("DutyAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDutyAmount)
            Me.columnDeptName = New Global.System.Data.DataColumn("DeptName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeptName)
            Me.columnReferenceNumber = New Global.System.Data.DataColumn("ReferenceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenceNumber)
            Me.columnfshippingagentname = New Global.System.Data.DataColumn("fshippingagentname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfshippingagentname)
            Me.columnmasterStamp = New Global.System.Data.DataColumn("masterStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmasterStamp)
            Me.columnidfdatesubmitted = New Global.System.Data.DataColumn("idfdatesubmitted", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidfdatesubmitted)
            Me.columnCCVRDate = New Global.System.Data.DataColumn("CCVRDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCVRDate)
            Me.columndatedelivered = New Global.System.Data.DataColumn("datedelivered", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatedelivered)
            Me.columnTwenty = New Global.System.Data.DataColumn("Twenty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTwenty)
            Me.columnForty = New Global.System.Data.DataColumn("Forty", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForty)
            Me.columnLCL = New Global.System.Data.DataColumn("LCL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLCL)
            Me.columnDutyPaidByEntity = New Global.System.Data.DataColumn("DutyPaidByEntity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDutyPaidByEntity)
            Me.columnbillofentrynumber.Caption = "IDFNumber"
            Me.columndatedutypaid.Caption = "IDFDate"
            Me.columndateEndorsed.Caption = "IDFDateSubmitted"
        End Sub
        
    End Class
    
End Class
