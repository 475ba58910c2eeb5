Partial Public Class dsSolutionReport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtBOELevelPendingDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtBOELevelPendingRow)
        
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
        Public ReadOnly Property StaffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStaff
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
        Public ReadOnly Property GrossWeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrossWeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContainerStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContainerStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOENumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOENumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property JobNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _DateDutyPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnDateDutyPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShippingLineChargesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShippingLineCharges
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
        Public ReadOnly Property releasedateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreleasedate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GatedOutDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGatedOutDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TerminalChargesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminalCharges
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataColumn4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataColumn4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataColumn5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataColumn5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataColumn6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataColumn6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataColumn7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataColumn7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DataColumn8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataColumn8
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtBOELevelPendingRow
            Get
                Return CType(Me.Rows(index),dtBOELevelPendingRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtBOELevelPendingRowChanging As dtBOELevelPendingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtBOELevelPendingRowChanged As dtBOELevelPendingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtBOELevelPendingRowDeleting As dtBOELevelPendingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtBOELevelPendingRowDeleted As dtBOELevelPendingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AdddtBOELevelPendingRow(ByVal row As dtBOELevelPendingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AdddtBOELevelPendingRow( _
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
                    ByVal Staff As String,  _
                    ByVal CAR_LCL As Integer,  _
                    ByVal GrossWeight As Decimal,  _
                    ByVal ContainerStatus As String,  _
                    ByVal BOENumber As String,  _
                    ByVal JobNumber As String,  _
                    ByVal _DateDutyPaid As Date,  _
                    ByVal ShippingLineCharges As Decimal,  _
                    ByVal ShippinglineReleaseDate As String,  _
                    ByVal releasedate As Date,  _
                    ByVal GatedOutDate As Date,  _
                    ByVal TerminalCharges As Decimal,  _
                    ByVal DataColumn4 As String,  _
                    ByVal DataColumn5 As String,  _
                    ByVal DataColumn6 As String,  _
                    ByVal DataColumn7 As String,  _
                    ByVal DataColumn8 As String) As dtBOELevelPendingRow
            Dim row0 As dtBOELevelPendingRow = CType(Me.NewRow,dtBOELevelPendingRow)
            Dim columnValuesArray() As Object = New Object() {Stamp, BillOfLading, ContainerNumber, ETA, NoOfUnits, billofentrynumber, datedutypaid, sealNumber, ClientName, CEPSRotation, dateEndorsed, ShippingLinename, terminalName, rotationdate, BOERemarks, TrackingStatus, housebilloflading, ContainerMix, Description, OfficeTrackingNo, DutyAdviceDate, TUEs, F40FT, T20FT, DateDocReceived, Direction, JobType, VesselName, SailingDate, HouseStatus, OffenceReason, CurrencyRate, FOBCurrency, FOB, OffenseDate, DutyDifference, PenaltyRaised, DutyAmount, DeptName, ReferenceNumber, fshippingagentname, masterStamp, idfdatesubmitted, CCVRDate, datedelivered, Twenty, Forty, LCL, Staff, CAR_LCL, GrossWeight, ContainerStatus, BOENumber, JobNumber, _DateDutyPaid, ShippingLineCharges, ShippinglineReleaseDate, releasedate, GatedOutDate, TerminalCharges, DataColumn4, DataColumn5, DataColumn6, DataColumn7, DataColumn8}
            row0.ItemArray = columnValuesArray
            Me.Rows.Add(row0)
            Return row0
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtBOELevelPendingDataTable = CType(MyBase.Clone,dtBOELevelPendingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtBOELevelPendingDataTable()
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
            Me.columnStaff = MyBase.Columns("Staff")
            Me.columnCAR_LCL = MyBase.Columns("CAR_LCL")
            Me.columnGrossWeight = MyBase.Columns("GrossWeight")
            Me.columnContainerStatus = MyBase.Columns("ContainerStatus")
            Me.columnBOENumber = MyBase.Columns("BOENumber")
            Me.columnJobNumber = MyBase.Columns("JobNumber")
            Me._columnDateDutyPaid = MyBase.Columns("DateDutyPaid")
            Me.columnShippingLineCharges = MyBase.Columns("ShippingLineCharges")
            Me.columnShippinglineReleaseDate = MyBase.Columns("ShippinglineReleaseDate")
            Me.columnreleasedate = MyBase.Columns("releasedate")
            Me.columnGatedOutDate = MyBase.Columns("GatedOutDate")
            Me.columnTerminalCharges = MyBase.Columns("TerminalCharges")
            Me.columnDataColumn4 = MyBase.Columns("DataColumn4")
            Me.columnDataColumn5 = MyBase.Columns("DataColumn5")
            Me.columnDataColumn6 = MyBase.Columns("DataColumn6")
            Me.columnDataColumn7 = MyBase.Columns("DataColumn7")
            Me.columnDataColumn8 = MyBase.Columns("DataColumn8")
        End Sub
        
    End Class
    
End Class
