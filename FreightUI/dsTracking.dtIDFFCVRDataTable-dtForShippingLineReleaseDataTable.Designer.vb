Option Strict Off
Option Explicit On

Partial Public Class dsTracking
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtIDFFCVRDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtIDFFCVRRow)

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event dtIDFFCVRRowDeleted As dtIDFFCVRRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Overloads Sub AdddtIDFFCVRRow(ByVal row As dtIDFFCVRRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Function AdddtIDFFCVRRow(
            BillOfLading As String,
            housebilloflading As String,
            ETA As Date,
            NoOfUnits As String,
            IDFNumber As String,
            IDFDate As Date,
            ClientName As String,
            IDFDateSubmitted As Date,
            idfInvoiceNumber As String,
            FCVRNumber As String,
            DateIssued As Date,
            DateReceived As Date,
            ContainerMix As String,
            TrackingStatus As String,
            _dateissued As Date,
            _idfnumber As String,
            _idfinvoicenumber As String,
            CCVRRemarks As String,
            CCVRStatus As String,
            DateDocReceived As Date,
            BOEStatus As String,
            DutyAmount As String,
            DutyAdviceDate As Date,
            Stamp As Date,
            F40FT As Integer,
            T20FT As Integer,
            IncompleteIDF As Short,
            Description As String,
            housestatus As String
        ) As dtIDFFCVRRow
            Dim rowdtIDFFCVRRow As dtIDFFCVRRow = CType(Me.NewRow, dtIDFFCVRRow)
            Dim columnValuesArray() As Object = New Object() {BillOfLading, housebilloflading, ETA, NoOfUnits, IDFNumber, IDFDate, ClientName, IDFDateSubmitted, idfInvoiceNumber, FCVRNumber, DateIssued, DateReceived, ContainerMix, TrackingStatus, _dateissued, _idfnumber, _idfinvoicenumber, CCVRRemarks, CCVRStatus, DateDocReceived, BOEStatus, DutyAmount, DutyAdviceDate, Stamp, F40FT, T20FT, IncompleteIDF, Description, housestatus}
            rowdtIDFFCVRRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtIDFFCVRRow)
            Return rowdtIDFFCVRRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtIDFFCVRDataTable = CType(MyBase.Clone, dtIDFFCVRDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtIDFFCVRDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub InitVars()
            Me.columnBillOfLading = MyBase.Columns("BillOfLading")
            Me.columnhousebilloflading = MyBase.Columns("housebilloflading")
            Me.columnETA = MyBase.Columns("ETA")
            Me.columnNoOfUnits = MyBase.Columns("NoOfUnits")
            Me.columnIDFNumber = MyBase.Columns("IDFNumber")
            Me.columnIDFDate = MyBase.Columns("IDFDate")
            Me.columnClientName = MyBase.Columns("ClientName")
            Me.columnIDFDateSubmitted = MyBase.Columns("IDFDateSubmitted")
            Me.columnidfInvoiceNumber = MyBase.Columns("idfInvoiceNumber")
            Me.columnFCVRNumber = MyBase.Columns("FCVRNumber")
            Me.columnDateIssued = MyBase.Columns("DateIssued")
            Me.columnDateReceived = MyBase.Columns("DateReceived")
            Me.columnContainerMix = MyBase.Columns("ContainerMix")
            Me.columnTrackingStatus = MyBase.Columns("TrackingStatus")
            Me._columndateissued = MyBase.Columns("dateissued")
            Me._columnidfnumber = MyBase.Columns("idfnumber")
            Me._columnidfinvoicenumber = MyBase.Columns("idfinvoicenumber")
            Me.columnCCVRRemarks = MyBase.Columns("CCVRRemarks")
            Me.columnCCVRStatus = MyBase.Columns("CCVRStatus")
            Me.columnDateDocReceived = MyBase.Columns("DateDocReceived")
            Me.columnBOEStatus = MyBase.Columns("BOEStatus")
            Me.columnDutyAmount = MyBase.Columns("DutyAmount")
            Me.columnDutyAdviceDate = MyBase.Columns("DutyAdviceDate")
            Me.columnStamp = MyBase.Columns("Stamp")
            Me.columnF40FT = MyBase.Columns("F40FT")
            Me.columnT20FT = MyBase.Columns("T20FT")
            Me.columnIncompleteIDF = MyBase.Columns("IncompleteIDF")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnhousestatus = MyBase.Columns("housestatus")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private Sub InitClass()
            Me.columnBillOfLading = New Global.System.Data.DataColumn("BillOfLading", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillOfLading)
            Me.columnhousebilloflading = New Global.System.Data.DataColumn("housebilloflading", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhousebilloflading)
            Me.columnETA = New Global.System.Data.DataColumn("ETA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnETA)
            Me.columnNoOfUnits = New Global.System.Data.DataColumn("NoOfUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoOfUnits)
            Me.columnIDFNumber = New Global.System.Data.DataColumn("IDFNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDFNumber)
            Me.columnIDFDate = New Global.System.Data.DataColumn("IDFDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDFDate)
            Me.columnClientName = New Global.System.Data.DataColumn("ClientName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientName)
            Me.columnIDFDateSubmitted = New Global.System.Data.DataColumn("IDFDateSubmitted", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDFDateSubmitted)
            Me.columnidfInvoiceNumber = New Global.System.Data.DataColumn("idfInvoiceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidfInvoiceNumber)
            Me.columnFCVRNumber = New Global.System.Data.DataColumn("FCVRNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCVRNumber)
            Me.columnDateIssued = New Global.System.Data.DataColumn("DateIssued", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateIssued)
            Me.columnDateReceived = New Global.System.Data.DataColumn("DateReceived", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateReceived)
            Me.columnContainerMix = New Global.System.Data.DataColumn("ContainerMix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContainerMix)
            Me.columnTrackingStatus = New Global.System.Data.DataColumn("TrackingStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrackingStatus)
            Me._columndateissued = New Global.System.Data.DataColumn("dateissued", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me._columndateissued.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_dateissued")
            Me._columndateissued.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_dateissuedColumn")
            Me._columndateissued.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndateissued")
            Me._columndateissued.ExtendedProperties.Add("Generator_UserColumnName", "dateissued")
            MyBase.Columns.Add(Me._columndateissued)
            Me._columnidfnumber = New Global.System.Data.DataColumn("idfnumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnidfnumber.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_idfnumber")
            Me._columnidfnumber.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_idfnumberColumn")
            Me._columnidfnumber.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnidfnumber")
            Me._columnidfnumber.ExtendedProperties.Add("Generator_UserColumnName", "idfnumber")
            MyBase.Columns.Add(Me._columnidfnumber)
            Me._columnidfinvoicenumber = New Global.System.Data.DataColumn("idfinvoicenumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnidfinvoicenumber.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_idfinvoicenumber")
            Me._columnidfinvoicenumber.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_idfinvoicenumberColumn")
            Me._columnidfinvoicenumber.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnidfinvoicenumber")
            Me._columnidfinvoicenumber.ExtendedProperties.Add("Generator_UserColumnName", "idfinvoicenumber")
            MyBase.Columns.Add(Me._columnidfinvoicenumber)
            Me.columnCCVRRemarks = New Global.System.Data.DataColumn("CCVRRemarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCVRRemarks)
            Me.columnCCVRStatus = New Global.System.Data.DataColumn("CCVRStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCVRStatus)
            Me.columnDateDocReceived = New Global.System.Data.DataColumn("DateDocReceived", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateDocReceived)
            Me.columnBOEStatus = New Global.System.Data.DataColumn("BOEStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOEStatus)
            Me.columnDutyAmount = New Global.System.Data.DataColumn("DutyAmount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDutyAmount)
            Me.columnDutyAdviceDate = New Global.System.Data.DataColumn("DutyAdviceDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDutyAdviceDate)
            Me.columnStamp = New Global.System.Data.DataColumn("Stamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStamp)
            Me.columnF40FT = New Global.System.Data.DataColumn("F40FT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnF40FT)
            Me.columnT20FT = New Global.System.Data.DataColumn("T20FT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT20FT)
            Me.columnIncompleteIDF = New Global.System.Data.DataColumn("IncompleteIDF", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncompleteIDF)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnhousestatus = New Global.System.Data.DataColumn("housestatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhousestatus)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function NewdtIDFFCVRRow() As dtIDFFCVRRow
            Return CType(Me.NewRow, dtIDFFCVRRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtIDFFCVRRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtIDFFCVRRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtIDFFCVRRowChangedEvent) Is Nothing) Then
                RaiseEvent dtIDFFCVRRowChanged(Me, New dtIDFFCVRRowChangeEvent(CType(e.Row, dtIDFFCVRRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtIDFFCVRRowChangingEvent) Is Nothing) Then
                RaiseEvent dtIDFFCVRRowChanging(Me, New dtIDFFCVRRowChangeEvent(CType(e.Row, dtIDFFCVRRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtIDFFCVRRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtIDFFCVRRowDeleted(Me, New dtIDFFCVRRowChangeEvent(CType(e.Row, dtIDFFCVRRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtIDFFCVRRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtIDFFCVRRowDeleting(Me, New dtIDFFCVRRowChangeEvent(CType(e.Row, dtIDFFCVRRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub RemovedtIDFFCVRRow(ByVal row As dtIDFFCVRRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsTracking = New dsTracking()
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
            attribute2.FixedValue = "dtIDFFCVRDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.Serializable(),
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
    Partial Public Class dtForShippingLineReleaseDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtForShippingLineReleaseRow)

        Private columnStamp As Global.System.Data.DataColumn

        Private columnBillOfLading As Global.System.Data.DataColumn

        Private columnContainerNumber As Global.System.Data.DataColumn

        Private columnETA As Global.System.Data.DataColumn

        Private columnNoOfUnits As Global.System.Data.DataColumn

        Private columnbillofentrynumber As Global.System.Data.DataColumn

        Private columndatedutypaid As Global.System.Data.DataColumn

        Private columnsealNumber As Global.System.Data.DataColumn

        Private columnClientName As Global.System.Data.DataColumn

        Private columnCEPSRotation As Global.System.Data.DataColumn

        Private columndateEndorsed As Global.System.Data.DataColumn

        Private columnShippingLinename As Global.System.Data.DataColumn

        Private columnterminalName As Global.System.Data.DataColumn

        Private columnrotationdate As Global.System.Data.DataColumn

        Private columnBOERemarks As Global.System.Data.DataColumn

        Private columnTrackingStatus As Global.System.Data.DataColumn

        Private columnhousebilloflading As Global.System.Data.DataColumn

        Private columnContainerMix As Global.System.Data.DataColumn

        Private columnDescription As Global.System.Data.DataColumn
        Private columnOfficeTrackingNo As Global.System.Data.DataColumn
        Private columnDutyAdviceDate As Global.System.Data.DataColumn
        Private columnTUEs As Global.System.Data.DataColumn
        Private columnF40FT As Global.System.Data.DataColumn
        Private columnT20FT As Global.System.Data.DataColumn
        Private columnDateDocReceived As Global.System.Data.DataColumn
        Private columnexamEmployeename As Global.System.Data.DataColumn
        Private columnexamEmployeeLastname As Global.System.Data.DataColumn
        Private columnexamEmployeeMiddlename As Global.System.Data.DataColumn
        Private columncomEmployeename As Global.System.Data.DataColumn
        Private columncomEmployeeLastname As Global.System.Data.DataColumn
        Private columncomEmployeeMiddlename As Global.System.Data.DataColumn
        Private columnCAR_LCL As Global.System.Data.DataColumn
        Private columnDirection As Global.System.Data.DataColumn
        Private columnBoxFileNo As Global.System.Data.DataColumn
        Private columnJobType As Global.System.Data.DataColumn
        Private columnNoOfPkgs As Global.System.Data.DataColumn

        Private columnPackageType As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New()
            MyBase.New()
            Me.TableName = "dtForShippingLineRelease"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property StampColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStamp
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property BillOfLadingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillOfLading
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property ContainerNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContainerNumber
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property ETAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnETA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property NoOfUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoOfUnits
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property billofentrynumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbillofentrynumber
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property datedutypaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatedutypaid
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property sealNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsealNumber
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property ClientNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property CEPSRotationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCEPSRotation
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property dateEndorsedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndateEndorsed
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property ShippingLinenameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShippingLinename
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property terminalNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnterminalName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property rotationdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrotationdate
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property BOERemarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBOERemarks
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property TrackingStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrackingStatus
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property housebillofladingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhousebilloflading
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property ContainerMixColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContainerMix
            End Get
        End Property

    End Class

End Class
