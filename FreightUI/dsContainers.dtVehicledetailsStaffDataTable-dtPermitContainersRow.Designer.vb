Partial Public Class dsContainers
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtVehicledetailsStaffDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtVehicledetailsStaffRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtVehicledetailsStaffRowChanging As dtVehicledetailsStaffRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtVehicledetailsStaffRowChanged As dtVehicledetailsStaffRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtVehicledetailsStaffRowDeleting As dtVehicledetailsStaffRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtVehicledetailsStaffRowDeleted As dtVehicledetailsStaffRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AdddtVehicledetailsStaffRow(ByVal row As dtVehicledetailsStaffRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AdddtVehicledetailsStaffRow( _
                    ByVal VehicleID As String,  _
                    ByVal Carnumber As String,  _
                    ByVal Make As String,  _
                    ByVal Chasis As String,  _
                    ByVal InsuranceNo As String,  _
                    ByVal VehicleCompanyNo As String,  _
                    ByVal RoadWorthinessCertNo As String,  _
                    ByVal VehicleStatus As String,  _
                    ByVal InsuranceType As String,  _
                    ByVal EmployeeLastName As String,  _
                    ByVal EmployeeMiddleName As String,  _
                    ByVal EmployeeName As String,  _
                    ByVal deptname As String,  _
                    ByVal YearOfManuf As String,  _
                    ByVal NoOfAxis As String,  _
                    ByVal NoOfWheels As String,  _
                    ByVal WeightNVW As String,  _
                    ByVal WeightGVW As String,  _
                    ByVal EngineNoOfClys As String,  _
                    ByVal vehicleUse As String,  _
                    ByVal FUEL As String,  _
                    ByVal VehicleType As String,  _
                    ByVal Renewals As String,  _
                    ByVal lastrenewedDate As Date,  _
                    ByVal ExpiryDate As Date,  _
                    ByVal stickerName As String) As dtVehicledetailsStaffRow
            Dim rowdtVehicledetailsStaffRow As dtVehicledetailsStaffRow = CType(Me.NewRow,dtVehicledetailsStaffRow)
            Dim columnValuesArray() As Object = New Object() {VehicleID, Carnumber, Make, Chasis, InsuranceNo, VehicleCompanyNo, RoadWorthinessCertNo, VehicleStatus, InsuranceType, EmployeeLastName, EmployeeMiddleName, EmployeeName, deptname, YearOfManuf, NoOfAxis, NoOfWheels, WeightNVW, WeightGVW, EngineNoOfClys, vehicleUse, FUEL, VehicleType, Renewals, lastrenewedDate, ExpiryDate, stickerName}
            rowdtVehicledetailsStaffRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtVehicledetailsStaffRow)
            Return rowdtVehicledetailsStaffRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtVehicledetailsStaffDataTable = CType(MyBase.Clone,dtVehicledetailsStaffDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtVehicledetailsStaffDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnVehicleID = MyBase.Columns("VehicleID")
            Me.columnCarnumber = MyBase.Columns("Carnumber")
            Me.columnMake = MyBase.Columns("Make")
            Me.columnChasis = MyBase.Columns("Chasis")
            Me.columnInsuranceNo = MyBase.Columns("InsuranceNo")
            Me.columnVehicleCompanyNo = MyBase.Columns("VehicleCompanyNo")
            Me.columnRoadWorthinessCertNo = MyBase.Columns("RoadWorthinessCertNo")
            Me.columnVehicleStatus = MyBase.Columns("VehicleStatus")
            Me.columnInsuranceType = MyBase.Columns("InsuranceType")
            Me.columnEmployeeLastName = MyBase.Columns("EmployeeLastName")
            Me.columnEmployeeMiddleName = MyBase.Columns("EmployeeMiddleName")
            Me.columnEmployeeName = MyBase.Columns("EmployeeName")
            Me.columndeptname = MyBase.Columns("deptname")
            Me.columnYearOfManuf = MyBase.Columns("YearOfManuf")
            Me.columnNoOfAxis = MyBase.Columns("NoOfAxis")
            Me.columnNoOfWheels = MyBase.Columns("NoOfWheels")
            Me.columnWeightNVW = MyBase.Columns("WeightNVW")
            Me.columnWeightGVW = MyBase.Columns("WeightGVW")
            Me.columnEngineNoOfClys = MyBase.Columns("EngineNoOfClys")
            Me.columnvehicleUse = MyBase.Columns("vehicleUse")
            Me.columnFUEL = MyBase.Columns("FUEL")
            Me.columnVehicleType = MyBase.Columns("VehicleType")
            Me.columnRenewals = MyBase.Columns("Renewals")
            Me.columnlastrenewedDate = MyBase.Columns("lastrenewedDate")
            Me.columnExpiryDate = MyBase.Columns("ExpiryDate")
            Me.columnstickerName = MyBase.Columns("stickerName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnVehicleID = New Global.System.Data.DataColumn("VehicleID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehicleID)
            Me.columnCarnumber = New Global.System.Data.DataColumn("Carnumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarnumber)
            Me.columnMake = New Global.System.Data.DataColumn("Make", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMake)
            Me.columnChasis = New Global.System.Data.DataColumn("Chasis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChasis)
            Me.columnInsuranceNo = New Global.System.Data.DataColumn("InsuranceNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsuranceNo)
            Me.columnVehicleCompanyNo = New Global.System.Data.DataColumn("VehicleCompanyNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehicleCompanyNo)
            Me.columnRoadWorthinessCertNo = New Global.System.Data.DataColumn("RoadWorthinessCertNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoadWorthinessCertNo)
            Me.columnVehicleStatus = New Global.System.Data.DataColumn("VehicleStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehicleStatus)
            Me.columnInsuranceType = New Global.System.Data.DataColumn("InsuranceType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsuranceType)
            Me.columnEmployeeLastName = New Global.System.Data.DataColumn("EmployeeLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeLastName)
            Me.columnEmployeeMiddleName = New Global.System.Data.DataColumn("EmployeeMiddleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeMiddleName)
            Me.columnEmployeeName = New Global.System.Data.DataColumn("EmployeeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeName)
            Me.columndeptname = New Global.System.Data.DataColumn("deptname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeptname)
            Me.columnYearOfManuf = New Global.System.Data.DataColumn("YearOfManuf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYearOfManuf)
            Me.columnNoOfAxis = New Global.System.Data.DataColumn("NoOfAxis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoOfAxis)
            Me.columnNoOfWheels = New Global.System.Data.DataColumn("NoOfWheels", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoOfWheels)
            Me.columnWeightNVW = New Global.System.Data.DataColumn("WeightNVW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightNVW)
            Me.columnWeightGVW = New Global.System.Data.DataColumn("WeightGVW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeightGVW)
            Me.columnEngineNoOfClys = New Global.System.Data.DataColumn("EngineNoOfClys", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEngineNoOfClys)
            Me.columnvehicleUse = New Global.System.Data.DataColumn("vehicleUse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehicleUse)
            Me.columnFUEL = New Global.System.Data.DataColumn("FUEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFUEL)
            Me.columnVehicleType = New Global.System.Data.DataColumn("VehicleType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVehicleType)
            Me.columnRenewals = New Global.System.Data.DataColumn("Renewals", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRenewals)
            Me.columnlastrenewedDate = New Global.System.Data.DataColumn("lastrenewedDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlastrenewedDate)
            Me.columnExpiryDate = New Global.System.Data.DataColumn("ExpiryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpiryDate)
            Me.columnstickerName = New Global.System.Data.DataColumn("stickerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstickerName)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewdtVehicledetailsStaffRow() As dtVehicledetailsStaffRow
            Return CType(Me.NewRow,dtVehicledetailsStaffRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtVehicledetailsStaffRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtVehicledetailsStaffRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtVehicledetailsStaffRowChanged(Me, New dtVehicledetailsStaffRowChangeEvent(CType(e.Row,dtVehicledetailsStaffRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtVehicledetailsStaffRowChanging(Me, New dtVehicledetailsStaffRowChangeEvent(CType(e.Row,dtVehicledetailsStaffRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtVehicledetailsStaffRowDeleted(Me, New dtVehicledetailsStaffRowChangeEvent(CType(e.Row,dtVehicledetailsStaffRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtVehicledetailsStaffRowDeleting(Me, New dtVehicledetailsStaffRowChangeEvent(CType(e.Row,dtVehicledetailsStaffRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovedtVehicledetailsStaffRow(ByVal row As dtVehicledetailsStaffRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsContainers = New dsContainers()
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
            attribute2.FixedValue = "dtVehicledetailsStaffDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dtPermitContainersRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtPermitContainers As dtPermitContainersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtPermitContainers = CType(Me.Table,dtPermitContainersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PermitNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPermitContainers.PermitNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PermitNumber' in table 'dtPermitContainers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPermitContainers.PermitNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PackageQty() As Short
            Get
                Try 
                    Return CType(Me(Me.tabledtPermitContainers.PackageQtyColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PackageQty' in table 'dtPermitContainers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPermitContainers.PackageQtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookingNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPermitContainers.BookingNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookingNumber' in table 'dtPermitContainers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPermitContainers.BookingNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property containernumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPermitContainers.containernumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'containernumber' in table 'dtPermitContainers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPermitContainers.containernumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property clientaddress() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPermitContainers.clientaddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clientaddress' in table 'dtPermitContainers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPermitContainers.clientaddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property clientname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPermitContainers.clientnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clientname' in table 'dtPermitContainers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPermitContainers.clientnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property packageDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPermitContainers.packageDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'packageDescription' in table 'dtPermitContainers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPermitContainers.packageDescriptionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
