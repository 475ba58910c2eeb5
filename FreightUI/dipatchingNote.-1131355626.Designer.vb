Option Strict Off
Option Explicit On

Partial Public Class dsOtherExpenses
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtEstimateDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtEstimateRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AdddtEstimateRow( _
                    ByVal EstimateID As String,  _
                    ByVal ContainerNumber As String,  _
                    ByVal ClientName As String,  _
                    ByVal ClientAddress As String,  _
                    ByVal ClientCity As String,  _
                    ByVal shippingagentname As String,  _
                    ByVal ChargeName As String,  _
                    ByVal EstimateAmount As Single,  _
                    ByVal ChargeType As String,  _
                    ByVal HouseBillOfLading As String,  _
                    ByVal BillOfLading As String,  _
                    ByVal Fullname As String,  _
                    ByVal chargeamount As Decimal,  _
                    ByVal chargetax As Decimal,  _
                    ByVal totalcharge As Decimal,  _
                    ByVal NoOfUnits As Integer,  _
                    ByVal containertypename As String,  _
                    ByVal ETA As Date,  _
                    ByVal EstimateDate As Date,  _
                    ByVal EstimateNotes As String,  _
                    ByVal JobNumber As String,  _
                    ByVal JobDescription As String,  _
                    ByVal TotalLevy As Decimal,  _
                    ByVal Validity As Date,  _
                    ByVal Incotem As String,  _
                    ByVal PlaceOfDelivery As String,  _
                    ByVal ContainerMix As String,  _
                    ByVal dischargeport As String,  _
                    ByVal loadingport As String,  _
                    ByVal JobType As String,  _
                    ByVal Grossweight As Decimal,  _
                    ByVal volume As Decimal,  _
                    ByVal NoOfPkgs As Integer,  _
                    ByVal Description As String,  _
                    ByVal EstimateNumber As String,  _
                    ByVal Clientphone As String,  _
                    ByVal EstimateDetailDescription As String) As dtEstimateRow
            Dim rowdtEstimateRow As dtEstimateRow = CType(Me.NewRow,dtEstimateRow)
            Dim columnValuesArray() As Object = New Object() {EstimateID, ContainerNumber, ClientName, ClientAddress, ClientCity, shippingagentname, ChargeName, EstimateAmount, ChargeType, HouseBillOfLading, BillOfLading, Fullname, chargeamount, chargetax, totalcharge, NoOfUnits, containertypename, ETA, EstimateDate, EstimateNotes, JobNumber, JobDescription, TotalLevy, Validity, Incotem, PlaceOfDelivery, ContainerMix, dischargeport, loadingport, JobType, Grossweight, volume, NoOfPkgs, Description, EstimateNumber, Clientphone, EstimateDetailDescription}
            rowdtEstimateRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtEstimateRow)
            Return rowdtEstimateRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtEstimateDataTable = CType(MyBase.Clone,dtEstimateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtEstimateDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEstimateID = MyBase.Columns("EstimateID")
            Me.columnContainerNumber = MyBase.Columns("ContainerNumber")
            Me.columnClientName = MyBase.Columns("ClientName")
            Me.columnClientAddress = MyBase.Columns("ClientAddress")
            Me.columnClientCity = MyBase.Columns("ClientCity")
            Me.columnshippingagentname = MyBase.Columns("shippingagentname")
            Me.columnChargeName = MyBase.Columns("ChargeName")
            Me.columnEstimateAmount = MyBase.Columns("EstimateAmount")
            Me.columnChargeType = MyBase.Columns("ChargeType")
            Me.columnHouseBillOfLading = MyBase.Columns("HouseBillOfLading")
            Me.columnBillOfLading = MyBase.Columns("BillOfLading")
            Me.columnFullname = MyBase.Columns("Fullname")
            Me.columnchargeamount = MyBase.Columns("chargeamount")
            Me.columnchargetax = MyBase.Columns("chargetax")
            Me.columntotalcharge = MyBase.Columns("totalcharge")
            Me.columnNoOfUnits = MyBase.Columns("NoOfUnits")
            Me.columncontainertypename = MyBase.Columns("containertypename")
            Me.columnETA = MyBase.Columns("ETA")
            Me.columnEstimateDate = MyBase.Columns("EstimateDate")
            Me.columnEstimateNotes = MyBase.Columns("EstimateNotes")
            Me.columnJobNumber = MyBase.Columns("JobNumber")
            Me.columnJobDescription = MyBase.Columns("JobDescription")
            Me.columnTotalLevy = MyBase.Columns("TotalLevy")
            Me.columnValidity = MyBase.Columns("Validity")
            Me.columnIncotem = MyBase.Columns("Incotem")
            Me.columnPlaceOfDelivery = MyBase.Columns("PlaceOfDelivery")
            Me.columnContainerMix = MyBase.Columns("ContainerMix")
            Me.columndischargeport = MyBase.Columns("dischargeport")
            Me.columnloadingport = MyBase.Columns("loadingport")
            Me.columnJobType = MyBase.Columns("JobType")
            Me.columnGrossweight = MyBase.Columns("Grossweight")
            Me.columnvolume = MyBase.Columns("volume")
            Me.columnNoOfPkgs = MyBase.Columns("NoOfPkgs")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnEstimateNumber = MyBase.Columns("EstimateNumber")
            Me.columnClientphone = MyBase.Columns("Clientphone")
            Me.columnEstimateDetailDescription = MyBase.Columns("EstimateDetailDescription")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnEstimateID = New Global.System.Data.DataColumn("EstimateID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimateID)
            Me.columnContainerNumber = New Global.System.Data.DataColumn("ContainerNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContainerNumber)
            Me.columnClientName = New Global.System.Data.DataColumn("ClientName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientName)
            Me.columnClientAddress = New Global.System.Data.DataColumn("ClientAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientAddress)
            Me.columnClientCity = New Global.System.Data.DataColumn("ClientCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientCity)
            Me.columnshippingagentname = New Global.System.Data.DataColumn("shippingagentname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshippingagentname)
            Me.columnChargeName = New Global.System.Data.DataColumn("ChargeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChargeName)
            Me.columnEstimateAmount = New Global.System.Data.DataColumn("EstimateAmount", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimateAmount)
            Me.columnChargeType = New Global.System.Data.DataColumn("ChargeType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChargeType)
            Me.columnHouseBillOfLading = New Global.System.Data.DataColumn("HouseBillOfLading", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHouseBillOfLading)
            Me.columnBillOfLading = New Global.System.Data.DataColumn("BillOfLading", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillOfLading)
            Me.columnFullname = New Global.System.Data.DataColumn("Fullname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullname)
            Me.columnchargeamount = New Global.System.Data.DataColumn("chargeamount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchargeamount)
            Me.columnchargetax = New Global.System.Data.DataColumn("chargetax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchargetax)
            Me.columntotalcharge = New Global.System.Data.DataColumn("totalcharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotalcharge)
            Me.columnNoOfUnits = New Global.System.Data.DataColumn("NoOfUnits", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoOfUnits)
            Me.columncontainertypename = New Global.System.Data.DataColumn("containertypename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontainertypename)
            Me.columnETA = New Global.System.Data.DataColumn("ETA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETA)
            Me.columnEstimateDate = New Global.System.Data.DataColumn("EstimateDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimateDate)
            Me.columnEstimateNotes = New Global.System.Data.DataColumn("EstimateNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimateNotes)
            Me.columnJobNumber = New Global.System.Data.DataColumn("JobNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobNumber)
            Me.columnJobDescription = New Global.System.Data.DataColumn("JobDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobDescription)
            Me.columnTotalLevy = New Global.System.Data.DataColumn("TotalLevy", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalLevy)
            Me.columnValidity = New Global.System.Data.DataColumn("Validity", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidity)
            Me.columnIncotem = New Global.System.Data.DataColumn("Incotem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncotem)
            Me.columnPlaceOfDelivery = New Global.System.Data.DataColumn("PlaceOfDelivery", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaceOfDelivery)
            Me.columnContainerMix = New Global.System.Data.DataColumn("ContainerMix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContainerMix)
            Me.columndischargeport = New Global.System.Data.DataColumn("dischargeport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndischargeport)
            Me.columnloadingport = New Global.System.Data.DataColumn("loadingport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnloadingport)
            Me.columnJobType = New Global.System.Data.DataColumn("JobType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobType)
            Me.columnGrossweight = New Global.System.Data.DataColumn("Grossweight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossweight)
            Me.columnvolume = New Global.System.Data.DataColumn("volume", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvolume)
            Me.columnNoOfPkgs = New Global.System.Data.DataColumn("NoOfPkgs", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoOfPkgs)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnEstimateNumber = New Global.System.Data.DataColumn("EstimateNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimateNumber)
            Me.columnClientphone = New Global.System.Data.DataColumn("Clientphone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientphone)
            Me.columnEstimateDetailDescription = New Global.System.Data.DataColumn("EstimateDetailDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimateDetailDescription)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewdtEstimateRow() As dtEstimateRow
            Return CType(Me.NewRow,dtEstimateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtEstimateRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtEstimateRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtEstimateRowChanged(Me, New dtEstimateRowChangeEvent(CType(e.Row,dtEstimateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtEstimateRowChanging(Me, New dtEstimateRowChangeEvent(CType(e.Row,dtEstimateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtEstimateRowDeleted(Me, New dtEstimateRowChangeEvent(CType(e.Row,dtEstimateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtEstimateRowDeleting(Me, New dtEstimateRowChangeEvent(CType(e.Row,dtEstimateRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovedtEstimateRow(ByVal row As dtEstimateRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsOtherExpenses = New dsOtherExpenses()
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
            attribute2.FixedValue = "dtEstimateDataTable"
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
    Partial Public Class dtBillofLadingDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtBillofLadingRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtBillofLading"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillofLadingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillofLading
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property vesselnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvesselname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PortofLoadingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortofLoading
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PortofDischargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortofDischarge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property shippingagentnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshippingagentname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property containertypenameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncontainertypename
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property shippingagentaddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshippingagentaddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property shippingagentcityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnshippingagentcity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property sailingdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsailingdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property noofunitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnoofunits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property voyageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvoyage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShippingLineNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShippingLineName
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
        Public ReadOnly Property SealNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSealNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFCL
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtBillofLadingRow
            Get
                Return CType(Me.Rows(index),dtBillofLadingRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtBillofLadingRowChanging As dtBillofLadingRowChangeEventHandler
        
    End Class
    
End Class
