Option Strict Off
Option Explicit On

Partial Public Class dsFreight
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtBLJobSummaryShippingLineReleaseDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtBLJobSummaryShippingLineReleaseRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property categoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property billofentrynumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbillofentrynumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dateendorsedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndateendorsed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property datedutypaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatedutypaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idfnumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidfnumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property idfdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidfdate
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
        Public ReadOnly Property idfinvoicenumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidfinvoicenumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fcvrnumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfcvrnumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fcvrdateissuedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfcvrdateissued
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fcvrdatereceivedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfcvrdatereceived
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property compliancedateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompliancedate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property complianceofficerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomplianceofficer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property examinationofficerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexaminationofficer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property scanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnscan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property deliveryallowedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeliveryallowed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property nodeliveryreasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnodeliveryreason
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
        Public ReadOnly Property deliveredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndelivered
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
        Public ReadOnly Property ClientnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClientaddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientaddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClientcityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientcity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClientcountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientcountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClientphoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientphone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NoOfPkgsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoOfPkgs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property housebillofladingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhousebilloflading
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dischargePortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndischargePort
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
        Public ReadOnly Property DeclarationNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeclarationNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQuantity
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
        Public ReadOnly Property ShippingLinenameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShippingLinename
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property housestatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhousestatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TrackingStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrackingStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VoyageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVoyage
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
        Public ReadOnly Property BoxFileNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoxFileNo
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
        Public ReadOnly Property TerminalChargesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminalCharges
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContainerMixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContainerMix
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
        Public ReadOnly Property DutyAdviceDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDutyAdviceDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property comEmployeenameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomEmployeename
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property comEmployeeLastnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomEmployeeLastname
            End Get
        End Property
        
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
        Public ReadOnly Property _comEmployeeLastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columncomEmployeeLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _comemployeenameColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columncomemployeename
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtBLJobSummaryShippingLineReleaseRow
            Get
                Return CType(Me.Rows(index),dtBLJobSummaryShippingLineReleaseRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AdddtBLJobSummaryShippingLineReleaseRow(ByVal row As dtBLJobSummaryShippingLineReleaseRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AdddtBLJobSummaryShippingLineReleaseRow( _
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
                    ByVal _comEmployeeLastName As String,  _
                    ByVal _comemployeename As String,  _
                    ByVal T20FT As Integer,  _
                    ByVal F40FT As Integer,  _
                    ByVal CAR_LCL As Integer,  _
                    ByVal dischargeterminalname As String) As dtBLJobSummaryShippingLineReleaseRow
            Dim rowdtBLJobSummaryShippingLineReleaseRow As dtBLJobSummaryShippingLineReleaseRow = CType(Me.NewRow,dtBLJobSummaryShippingLineReleaseRow)
            Dim columnValuesArray() As Object = New Object() {ETA, NoOfUnits, BillOfLading, loadingPort, GrossWeight, shipper, vesselName, ContainerNumber, containertypename, containertype, cepsrotation, masteruser, PackageType, category, billofentrynumber, dateendorsed, datedutypaid, idfnumber, idfdate, idfdatesubmitted, idfinvoicenumber, fcvrnumber, fcvrdateissued, fcvrdatereceived, compliancedate, complianceofficer, examinationofficer, scan, deliveryallowed, nodeliveryreason, releasedate, delivered, datedelivered, Clientname, Clientaddress, Clientcity, Clientcountry, Clientphone, Description, NoOfPkgs, housebilloflading, dischargePort, Direction, DeclarationNumber, Quantity, masterStamp, ShippingLinename, Notes, housestatus, TrackingStatus, Voyage, DutyAmount, BoxFileNo, ShippingLineCharges, TerminalCharges, ContainerMix, DateDocReceived, DutyAdviceDate, comEmployeename, comEmployeeLastname, ComplianceBOEStatus, DateDOIssued, ShippinglineReleaseDate, JobType, examEmployeeLastname, examEmployeename, _comEmployeeLastName, _comemployeename, T20FT, F40FT, CAR_LCL, dischargeterminalname}
            rowdtBLJobSummaryShippingLineReleaseRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtBLJobSummaryShippingLineReleaseRow)
            Return rowdtBLJobSummaryShippingLineReleaseRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtBLJobSummaryShippingLineReleaseDataTable = CType(MyBase.Clone,dtBLJobSummaryShippingLineReleaseDataTable)
            cln.InitVars
            Return cln
        End Function
        
    End Class
    
End Class
