Partial Public Class dsFreight
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtFreightDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtFreightRow)
        
        Private columncurrencysymbol As Global.System.Data.DataColumn
        
        Private columnShippingLinename As Global.System.Data.DataColumn
        
        Private columnContainerNumber As Global.System.Data.DataColumn
        
        Private columnJobNumber As Global.System.Data.DataColumn
        
        Private columnBoxFileNo As Global.System.Data.DataColumn
        
        Private columnBookingNumber As Global.System.Data.DataColumn
        
        Private columnBillOfLading As Global.System.Data.DataColumn
        
        Private columnLineFreight As Global.System.Data.DataColumn
        
        Private columnFreightCommission As Global.System.Data.DataColumn
        
        Private columnfreight As Global.System.Data.DataColumn
        
        Private columnFreightDocumentCommission As Global.System.Data.DataColumn
        
        Private columnfreightpayment As Global.System.Data.DataColumn
        
        Private columnPrincipalFreightDue As Global.System.Data.DataColumn
        
        Private columnPrincipalTotalPaid As Global.System.Data.DataColumn
        
        Private columnFreightDate As Global.System.Data.DataColumn
        
        Private columnLineFreightDue As Global.System.Data.DataColumn
        
        Private columnLineFreightPaid As Global.System.Data.DataColumn
        
        Private columncustomerTotalPaid As Global.System.Data.DataColumn
        
        Private columncustomerAmtDue As Global.System.Data.DataColumn
        
        Private columnFreightInstructions As Global.System.Data.DataColumn
        
        Private columnActualFreightCommission As Global.System.Data.DataColumn
        
        Private columnDocReleased As Global.System.Data.DataColumn
        
        Private columnclientname As Global.System.Data.DataColumn
        
        Private columnfrBank As Global.System.Data.DataColumn
        
        Private columnfrCash As Global.System.Data.DataColumn
        
        Private columnfrOrigin As Global.System.Data.DataColumn
        
        Private columnPrincipalAmt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtFreight"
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
        Public ReadOnly Property currencysymbolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrencysymbol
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
        Public ReadOnly Property ContainerNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContainerNumber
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
        Public ReadOnly Property BoxFileNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBoxFileNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BookingNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBookingNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillOfLadingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillOfLading
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LineFreightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineFreight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FreightCommissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFreightCommission
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property freightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfreight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FreightDocumentCommissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFreightDocumentCommission
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property freightpaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfreightpayment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrincipalFreightDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipalFreightDue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrincipalTotalPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipalTotalPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FreightDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFreightDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LineFreightDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineFreightDue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LineFreightPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineFreightPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property customerTotalPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncustomerTotalPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property customerAmtDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncustomerAmtDue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FreightInstructionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFreightInstructions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ActualFreightCommissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualFreightCommission
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DocReleasedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocReleased
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property clientnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclientname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property frBankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfrBank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property frCashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfrCash
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property frOriginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfrOrigin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrincipalAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrincipalAmt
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtFreightRow
            Get
                Return CType(Me.Rows(index),dtFreightRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtFreightRowChanging As dtFreightRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtFreightRowChanged As dtFreightRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtFreightRowDeleting As dtFreightRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtFreightRowDeleted As dtFreightRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AdddtFreightRow(ByVal row As dtFreightRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AdddtFreightRow( _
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
                    ByVal PrincipalAmt As Decimal) As dtFreightRow
            Dim rowdtFreightRow As dtFreightRow = CType(Me.NewRow,dtFreightRow)
            Dim columnValuesArray() As Object = New Object() {currencysymbol, ShippingLinename, ContainerNumber, JobNumber, BoxFileNo, BookingNumber, BillOfLading, LineFreight, FreightCommission, freight, FreightDocumentCommission, freightpayment, PrincipalFreightDue, PrincipalTotalPaid, FreightDate, LineFreightDue, LineFreightPaid, customerTotalPaid, customerAmtDue, FreightInstructions, ActualFreightCommission, DocReleased, clientname, frBank, frCash, frOrigin, PrincipalAmt}
            rowdtFreightRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtFreightRow)
            Return rowdtFreightRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtFreightDataTable = CType(MyBase.Clone,dtFreightDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtFreightDataTable()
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewdtFreightRow() As dtFreightRow
            Return CType(Me.NewRow,dtFreightRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtFreightRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtFreightRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtFreightRowChangedEvent) Is Nothing) Then
                RaiseEvent dtFreightRowChanged(Me, New dtFreightRowChangeEvent(CType(e.Row,dtFreightRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtFreightRowChangingEvent) Is Nothing) Then
                RaiseEvent dtFreightRowChanging(Me, New dtFreightRowChangeEvent(CType(e.Row,dtFreightRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
