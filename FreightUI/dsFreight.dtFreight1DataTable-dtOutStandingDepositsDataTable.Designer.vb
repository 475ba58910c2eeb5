Partial Public Class dsFreight
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtFreight1DataTable
        Inherits Global.System.Data.TypedTableBase(Of dtFreight1Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrincipalAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipalAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property _ShippingLineNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnShippingLineName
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtFreight1Row
            Get
                Return CType(Me.Rows(index),dtFreight1Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtFreight1RowChanging As dtFreight1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtFreight1RowChanged As dtFreight1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtFreight1RowDeleting As dtFreight1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtFreight1RowDeleted As dtFreight1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AdddtFreight1Row(ByVal row As dtFreight1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AdddtFreight1Row( _
                    ByVal currencysymbol As String,  _
                    ByVal ShippingLinename As String,  _
                    ByVal ContainerNumber As String,  _
                    ByVal JobNumber As String,  _
                    ByVal BoxFileNo As String,  _
                    ByVal BookingNumber As String,  _
                    ByVal BillOfLading As String,  _
                    ByVal LineFreight As Decimal,  _
                    ByVal FreightCommission As Decimal,  _
                    ByVal freight As Decimal,  _
                    ByVal FreightDocumentCommission As Decimal,  _
                    ByVal freightpayment As String,  _
                    ByVal PrincipalFreightDue As Decimal,  _
                    ByVal PrincipalTotalPaid As Decimal,  _
                    ByVal FreightDate As Date,  _
                    ByVal LineFreightDue As Decimal,  _
                    ByVal LineFreightPaid As Decimal,  _
                    ByVal customerTotalPaid As Decimal,  _
                    ByVal customerAmtDue As Decimal,  _
                    ByVal FreightInstructions As String,  _
                    ByVal ActualFreightCommission As Decimal,  _
                    ByVal DocReleased As String,  _
                    ByVal clientname As String,  _
                    ByVal frBank As Decimal,  _
                    ByVal frCash As Decimal,  _
                    ByVal frOrigin As Decimal,  _
                    ByVal PrincipalAmt As Decimal,  _
                    ByVal _ShippingLineName As String) As dtFreight1Row
            Dim rowdtFreight1Row As dtFreight1Row = CType(Me.NewRow,dtFreight1Row)
            Dim columnValuesArray() As Object = New Object() {currencysymbol, ShippingLinename, ContainerNumber, JobNumber, BoxFileNo, BookingNumber, BillOfLading, LineFreight, FreightCommission, freight, FreightDocumentCommission, freightpayment, PrincipalFreightDue, PrincipalTotalPaid, FreightDate, LineFreightDue, LineFreightPaid, customerTotalPaid, customerAmtDue, FreightInstructions, ActualFreightCommission, DocReleased, clientname, frBank, frCash, frOrigin, PrincipalAmt, _ShippingLineName}
            rowdtFreight1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtFreight1Row)
            Return rowdtFreight1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtFreight1DataTable = CType(MyBase.Clone,dtFreight1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtFreight1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columncurrencysymbol = MyBase.Columns("currencysymbol")
            Me.columnShippingLinename = MyBase.Columns("ShippingLinename")
            Me.columnContainerNumber = MyBase.Columns("ContainerNumber")
            Me.columnJobNumber = MyBase.Columns("JobNumber")
            Me.columnBoxFileNo = MyBase.Columns("BoxFileNo")
            Me.columnBookingNumber = MyBase.Columns("BookingNumber")
            Me.columnBillOfLading = MyBase.Columns("BillOfLading")
            Me.columnLineFreight = MyBase.Columns("LineFreight")
            Me.columnFreightCommission = MyBase.Columns("FreightCommission")
            Me.columnfreight = MyBase.Columns("freight")
            Me.columnFreightDocumentCommission = MyBase.Columns("FreightDocumentCommission")
            Me.columnfreightpayment = MyBase.Columns("freightpayment")
            Me.columnPrincipalFreightDue = MyBase.Columns("PrincipalFreightDue")
            Me.columnPrincipalTotalPaid = MyBase.Columns("PrincipalTotalPaid")
            Me.columnFreightDate = MyBase.Columns("FreightDate")
            Me.columnLineFreightDue = MyBase.Columns("LineFreightDue")
            Me.columnLineFreightPaid = MyBase.Columns("LineFreightPaid")
            Me.columncustomerTotalPaid = MyBase.Columns("customerTotalPaid")
            Me.columncustomerAmtDue = MyBase.Columns("customerAmtDue")
            Me.columnFreightInstructions = MyBase.Columns("FreightInstructions")
            Me.columnActualFreightCommission = MyBase.Columns("ActualFreightCommission")
            Me.columnDocReleased = MyBase.Columns("DocReleased")
            Me.columnclientname = MyBase.Columns("clientname")
            Me.columnfrBank = MyBase.Columns("frBank")
            Me.columnfrCash = MyBase.Columns("frCash")
            Me.columnfrOrigin = MyBase.Columns("frOrigin")
            Me.columnPrincipalAmt = MyBase.Columns("PrincipalAmt")
            Me._columnShippingLineName = MyBase.Columns("ShippingLineName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columncurrencysymbol = New Global.System.Data.DataColumn("currencysymbol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrencysymbol)
            Me.columnShippingLinename = New Global.System.Data.DataColumn("ShippingLinename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShippingLinename)
            Me.columnContainerNumber = New Global.System.Data.DataColumn("ContainerNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContainerNumber)
            Me.columnJobNumber = New Global.System.Data.DataColumn("JobNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobNumber)
            Me.columnBoxFileNo = New Global.System.Data.DataColumn("BoxFileNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBoxFileNo)
            Me.columnBookingNumber = New Global.System.Data.DataColumn("BookingNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookingNumber)
            Me.columnBillOfLading = New Global.System.Data.DataColumn("BillOfLading", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillOfLading)
            Me.columnLineFreight = New Global.System.Data.DataColumn("LineFreight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineFreight)
            Me.columnFreightCommission = New Global.System.Data.DataColumn("FreightCommission", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFreightCommission)
            Me.columnfreight = New Global.System.Data.DataColumn("freight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfreight)
            Me.columnFreightDocumentCommission = New Global.System.Data.DataColumn("FreightDocumentCommission", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFreightDocumentCommission)
            Me.columnfreightpayment = New Global.System.Data.DataColumn("freightpayment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfreightpayment)
            Me.columnPrincipalFreightDue = New Global.System.Data.DataColumn("PrincipalFreightDue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipalFreightDue)
            Me.columnPrincipalTotalPaid = New Global.System.Data.DataColumn("PrincipalTotalPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipalTotalPaid)
            Me.columnFreightDate = New Global.System.Data.DataColumn("FreightDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFreightDate)
            Me.columnLineFreightDue = New Global.System.Data.DataColumn("LineFreightDue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineFreightDue)
            Me.columnLineFreightPaid = New Global.System.Data.DataColumn("LineFreightPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineFreightPaid)
            Me.columncustomerTotalPaid = New Global.System.Data.DataColumn("customerTotalPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncustomerTotalPaid)
            Me.columncustomerAmtDue = New Global.System.Data.DataColumn("customerAmtDue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncustomerAmtDue)
            Me.columnFreightInstructions = New Global.System.Data.DataColumn("FreightInstructions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFreightInstructions)
            Me.columnActualFreightCommission = New Global.System.Data.DataColumn("ActualFreightCommission", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualFreightCommission)
            Me.columnDocReleased = New Global.System.Data.DataColumn("DocReleased", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocReleased)
            Me.columnclientname = New Global.System.Data.DataColumn("clientname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclientname)
            Me.columnfrBank = New Global.System.Data.DataColumn("frBank", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfrBank)
            Me.columnfrCash = New Global.System.Data.DataColumn("frCash", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfrCash)
            Me.columnfrOrigin = New Global.System.Data.DataColumn("frOrigin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfrOrigin)
            Me.columnPrincipalAmt = New Global.System.Data.DataColumn("PrincipalAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipalAmt)
            Me._columnShippingLineName = New Global.System.Data.DataColumn("ShippingLineName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnShippingLineName.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_ShippingLineName")
            Me._columnShippingLineName.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_ShippingLineNameColumn")
            Me._columnShippingLineName.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnShippingLineName")
            Me._columnShippingLineName.ExtendedProperties.Add("Generator_UserColumnName", "ShippingLineName")
            MyBase.Columns.Add(Me._columnShippingLineName)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewdtFreight1Row() As dtFreight1Row
            Return CType(Me.NewRow,dtFreight1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtFreight1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtFreight1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtFreight1RowChanged(Me, New dtFreight1RowChangeEvent(CType(e.Row,dtFreight1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtFreight1RowChanging(Me, New dtFreight1RowChangeEvent(CType(e.Row,dtFreight1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtFreight1RowDeleted(Me, New dtFreight1RowChangeEvent(CType(e.Row,dtFreight1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtFreight1RowDeleting(Me, New dtFreight1RowChangeEvent(CType(e.Row,dtFreight1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovedtFreight1Row(ByVal row As dtFreight1Row)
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
            attribute2.FixedValue = "dtFreight1DataTable"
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
    Partial Public Class dtOutStandingDepositsDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtOutStandingDepositsRow)
        
        Private columnvendorname As Global.System.Data.DataColumn
        
        Private columnRefundRequested As Global.System.Data.DataColumn
        
        Private columnRefundApproved As Global.System.Data.DataColumn
        
        Private columnRefunded As Global.System.Data.DataColumn
        
        Private columnRefundDueDate As Global.System.Data.DataColumn
        
        Private columndepositbilloflading As Global.System.Data.DataColumn
        
        Private columndepositchequenumber As Global.System.Data.DataColumn
        
        Private columndepositdatepaid As Global.System.Data.DataColumn
        
        Private columndepositpaymode As Global.System.Data.DataColumn
        
        Private columndepositamount As Global.System.Data.DataColumn
        
        Private columnrefundamount As Global.System.Data.DataColumn
        
        Private columnrefunddatepaid As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtOutStandingDeposits"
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
        Public ReadOnly Property vendornameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvendorname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefundRequestedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefundRequested
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefundApprovedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefundApproved
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefundedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefunded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RefundDueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefundDueDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property depositbillofladingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndepositbilloflading
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property depositchequenumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndepositchequenumber
            End Get
        End Property
        
    End Class
    
End Class
