Partial Public Class dsLogistics
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtBidLetterDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtBidLetterRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BidReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBidReference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LetterDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLetterDate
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
        Public ReadOnly Property FundingSourceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundingSourceID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundingSourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundingSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VisitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DateTimeForQuotationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTimeForQuotation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DateTimeForSealedQuotesOpeningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTimeForSealedQuotesOpening
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DeliveryDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeliveryDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SignedByNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSignedByName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SignedByMiddleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSignedByMiddleName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SignedByLastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSignedByLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LetterRemarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLetterRemarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CompanyBidReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyBidReference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property bidCompanyCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbidCompanyCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property bidCompanyAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbidCompanyAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property bidCompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbidCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property bidCompanyCountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbidCompanyCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property bidCompanyPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbidCompanyPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property positionnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpositionname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CopyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCopy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DeliveryPeriodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeliveryPeriod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DateContractSignedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateContractSigned
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DeliveryPeriodNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeliveryPeriodNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property chargenameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchargename
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QtyRequestedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQtyRequested
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ChargeUnitMeasureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChargeUnitMeasure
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtBidLetterRow
            Get
                Return CType(Me.Rows(index),dtBidLetterRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AdddtBidLetterRow(ByVal row As dtBidLetterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AdddtBidLetterRow( _
                    ByVal LetterID As String,  _
                    ByVal BidID As String,  _
                    ByVal BidDate As Date,  _
                    ByVal BidStatus As String,  _
                    ByVal RequestDescription As String,  _
                    ByVal ItemRequestdate As Date,  _
                    ByVal ItemRequestNumber As String,  _
                    ByVal RequestStation As String,  _
                    ByVal RequestDept As String,  _
                    ByVal StationID As String,  _
                    ByVal RequestID As String,  _
                    ByVal DepartmentID As String,  _
                    ByVal RequestStaffLastName As String,  _
                    ByVal RequestStaffMiddleName As String,  _
                    ByVal RequestStaffName As String,  _
                    ByVal BidReference As String,  _
                    ByVal LetterDate As Date,  _
                    ByVal ReferenceNumber As String,  _
                    ByVal FundingSourceID As String,  _
                    ByVal FundingSource As String,  _
                    ByVal ItemDescription As String,  _
                    ByVal Visit As Boolean,  _
                    ByVal DateTimeForQuotation As Date,  _
                    ByVal DateTimeForSealedQuotesOpening As Date,  _
                    ByVal DeliveryDate As Date,  _
                    ByVal SignedByName As String,  _
                    ByVal SignedByMiddleName As String,  _
                    ByVal SignedByLastName As String,  _
                    ByVal LetterRemarks As String,  _
                    ByVal CompanyBidReference As String,  _
                    ByVal bidCompanyCity As String,  _
                    ByVal bidCompanyAddress As String,  _
                    ByVal bidCompany As String,  _
                    ByVal bidCompanyCountry As String,  _
                    ByVal bidCompanyPhone As String,  _
                    ByVal positionname As String,  _
                    ByVal Copy As String,  _
                    ByVal DeliveryPeriod As String,  _
                    ByVal DateContractSigned As Date,  _
                    ByVal DeliveryPeriodNo As Integer,  _
                    ByVal chargename As String,  _
                    ByVal QtyRequested As Integer,  _
                    ByVal ChargeUnitMeasure As String) As dtBidLetterRow
            Dim rowdtBidLetterRow As dtBidLetterRow = CType(Me.NewRow,dtBidLetterRow)
            Dim columnValuesArray() As Object = New Object() {LetterID, BidID, BidDate, BidStatus, RequestDescription, ItemRequestdate, ItemRequestNumber, RequestStation, RequestDept, StationID, RequestID, DepartmentID, RequestStaffLastName, RequestStaffMiddleName, RequestStaffName, BidReference, LetterDate, ReferenceNumber, FundingSourceID, FundingSource, ItemDescription, Visit, DateTimeForQuotation, DateTimeForSealedQuotesOpening, DeliveryDate, SignedByName, SignedByMiddleName, SignedByLastName, LetterRemarks, CompanyBidReference, bidCompanyCity, bidCompanyAddress, bidCompany, bidCompanyCountry, bidCompanyPhone, positionname, Copy, DeliveryPeriod, DateContractSigned, DeliveryPeriodNo, chargename, QtyRequested, ChargeUnitMeasure}
            rowdtBidLetterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtBidLetterRow)
            Return rowdtBidLetterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtBidLetterDataTable = CType(MyBase.Clone,dtBidLetterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtBidLetterDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLetterID = MyBase.Columns("LetterID")
            Me.columnBidID = MyBase.Columns("BidID")
            Me.columnBidDate = MyBase.Columns("BidDate")
            Me.columnBidStatus = MyBase.Columns("BidStatus")
            Me.columnRequestDescription = MyBase.Columns("RequestDescription")
            Me.columnItemRequestdate = MyBase.Columns("ItemRequestdate")
            Me.columnItemRequestNumber = MyBase.Columns("ItemRequestNumber")
            Me.columnRequestStation = MyBase.Columns("RequestStation")
            Me.columnRequestDept = MyBase.Columns("RequestDept")
            Me.columnStationID = MyBase.Columns("StationID")
            Me.columnRequestID = MyBase.Columns("RequestID")
            Me.columnDepartmentID = MyBase.Columns("DepartmentID")
            Me.columnRequestStaffLastName = MyBase.Columns("RequestStaffLastName")
            Me.columnRequestStaffMiddleName = MyBase.Columns("RequestStaffMiddleName")
            Me.columnRequestStaffName = MyBase.Columns("RequestStaffName")
            Me.columnBidReference = MyBase.Columns("BidReference")
            Me.columnLetterDate = MyBase.Columns("LetterDate")
            Me.columnReferenceNumber = MyBase.Columns("ReferenceNumber")
            Me.columnFundingSourceID = MyBase.Columns("FundingSourceID")
            Me.columnFundingSource = MyBase.Columns("FundingSource")
            Me.columnItemDescription = MyBase.Columns("ItemDescription")
            Me.columnVisit = MyBase.Columns("Visit")
            Me.columnDateTimeForQuotation = MyBase.Columns("DateTimeForQuotation")
            Me.columnDateTimeForSealedQuotesOpening = MyBase.Columns("DateTimeForSealedQuotesOpening")
            Me.columnDeliveryDate = MyBase.Columns("DeliveryDate")
            Me.columnSignedByName = MyBase.Columns("SignedByName")
            Me.columnSignedByMiddleName = MyBase.Columns("SignedByMiddleName")
            Me.columnSignedByLastName = MyBase.Columns("SignedByLastName")
            Me.columnLetterRemarks = MyBase.Columns("LetterRemarks")
            Me.columnCompanyBidReference = MyBase.Columns("CompanyBidReference")
            Me.columnbidCompanyCity = MyBase.Columns("bidCompanyCity")
            Me.columnbidCompanyAddress = MyBase.Columns("bidCompanyAddress")
            Me.columnbidCompany = MyBase.Columns("bidCompany")
            Me.columnbidCompanyCountry = MyBase.Columns("bidCompanyCountry")
            Me.columnbidCompanyPhone = MyBase.Columns("bidCompanyPhone")
            Me.columnpositionname = MyBase.Columns("positionname")
            Me.columnCopy = MyBase.Columns("Copy")
            Me.columnDeliveryPeriod = MyBase.Columns("DeliveryPeriod")
            Me.columnDateContractSigned = MyBase.Columns("DateContractSigned")
            Me.columnDeliveryPeriodNo = MyBase.Columns("DeliveryPeriodNo")
            Me.columnchargename = MyBase.Columns("chargename")
            Me.columnQtyRequested = MyBase.Columns("QtyRequested")
            Me.columnChargeUnitMeasure = MyBase.Columns("ChargeUnitMeasure")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLetterID = New Global.System.Data.DataColumn("LetterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLetterID)
            Me.columnBidID = New Global.System.Data.DataColumn("BidID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBidID)
            Me.columnBidDate = New Global.System.Data.DataColumn("BidDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBidDate)
            Me.columnBidStatus = New Global.System.Data.DataColumn("BidStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBidStatus)
            Me.columnRequestDescription = New Global.System.Data.DataColumn("RequestDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestDescription)
            Me.columnItemRequestdate = New Global.System.Data.DataColumn("ItemRequestdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRequestdate)
            Me.columnItemRequestNumber = New Global.System.Data.DataColumn("ItemRequestNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemRequestNumber)
            Me.columnRequestStation = New Global.System.Data.DataColumn("RequestStation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestStation)
            Me.columnRequestDept = New Global.System.Data.DataColumn("RequestDept", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestDept)
            Me.columnStationID = New Global.System.Data.DataColumn("StationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStationID)
            Me.columnRequestID = New Global.System.Data.DataColumn("RequestID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestID)
            Me.columnDepartmentID = New Global.System.Data.DataColumn("DepartmentID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartmentID)
            Me.columnRequestStaffLastName = New Global.System.Data.DataColumn("RequestStaffLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestStaffLastName)
            Me.columnRequestStaffMiddleName = New Global.System.Data.DataColumn("RequestStaffMiddleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestStaffMiddleName)
            Me.columnRequestStaffName = New Global.System.Data.DataColumn("RequestStaffName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestStaffName)
            Me.columnBidReference = New Global.System.Data.DataColumn("BidReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBidReference)
            Me.columnLetterDate = New Global.System.Data.DataColumn("LetterDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLetterDate)
            Me.columnReferenceNumber = New Global.System.Data.DataColumn("ReferenceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenceNumber)
            Me.columnFundingSourceID = New Global.System.Data.DataColumn("FundingSourceID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundingSourceID)
            Me.columnFundingSource = New Global.System.Data.DataColumn("FundingSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundingSource)
            Me.columnItemDescription = New Global.System.Data.DataColumn("ItemDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemDescription)
            Me.columnVisit = New Global.System.Data.DataColumn("Visit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVisit)
            Me.columnDateTimeForQuotation = New Global.System.Data.DataColumn("DateTimeForQuotation", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTimeForQuotation)
            Me.columnDateTimeForSealedQuotesOpening = New Global.System.Data.DataColumn("DateTimeForSealedQuotesOpening", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTimeForSealedQuotesOpening)
            Me.columnDeliveryDate = New Global.System.Data.DataColumn("DeliveryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeliveryDate)
            Me.columnSignedByName = New Global.System.Data.DataColumn("SignedByName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSignedByName)
            Me.columnSignedByMiddleName = New Global.System.Data.DataColumn("SignedByMiddleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSignedByMiddleName)
            Me.columnSignedByLastName = New Global.System.Data.DataColumn("SignedByLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSignedByLastName)
            Me.columnLetterRemarks = New Global.System.Data.DataColumn("LetterRemarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLetterRemarks)
            Me.columnCompanyBidReference = New Global.System.Data.DataColumn("CompanyBidReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyBidReference)
            Me.columnbidCompanyCity = New Global.System.Data.DataColumn("bidCompanyCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbidCompanyCity)
            Me.columnbidCompanyAddress = New Global.System.Data.DataColumn("bidCompanyAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbidCompanyAddress)
            Me.columnbidCompany = New Global.System.Data.DataColumn("bidCompany", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbidCompany)
            Me.columnbidCompanyCountry = New Global.System.Data.DataColumn("bidCompanyCountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbidCompanyCountry)
            Me.columnbidCompanyPhone = New Global.System.Data.DataColumn("bidCompanyPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbidCompanyPhone)
            Me.columnpositionname = New Global.System.Data.DataColumn("positionname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpositionname)
            Me.columnCopy = New Global.System.Data.DataColumn("Copy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCopy)
            Me.columnDeliveryPeriod = New Global.System.Data.DataColumn("DeliveryPeriod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeliveryPeriod)
            Me.columnDateContractSigned = New Global.System.Data.DataColumn("DateContractSigned", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateContractSigned)
            Me.columnDeliveryPeriodNo = New Global.System.Data.DataColumn("DeliveryPeriodNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeliveryPeriodNo)
            Me.columnchargename = New Global.System.Data.DataColumn("chargename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchargename)
            Me.columnQtyRequested = New Global.System.Data.DataColumn("QtyRequested", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQtyRequested)
            Me.columnChargeUnitMeasure = New Global.System.Data.DataColumn("ChargeUnitMeasure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChargeUnitMeasure)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewdtBidLetterRow() As dtBidLetterRow
            Return CType(Me.NewRow,dtBidLetterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtBidLetterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtBidLetterRow)
        End Function
        
    End Class
    
End Class
