Option Strict Off
Option Explicit On

Partial Public Class dsLogistics
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtPurchaseOrderDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtPurchaseOrderRow)
        
        Private columnOrderStatusRemarks As Global.System.Data.DataColumn
        
        Private columnPaymentTerm As Global.System.Data.DataColumn
        
        Private columnTotalLevy As Global.System.Data.DataColumn
        
        Private columnDeliveryTerm As Global.System.Data.DataColumn
        
        Private columnOrderTaxPaid As Global.System.Data.DataColumn
        
        Private columnPurchaseOrderType As Global.System.Data.DataColumn
        
        Private columnOrderDescription As Global.System.Data.DataColumn
        
        Private columnTotalDiscount As Global.System.Data.DataColumn
        
        Private columnSupplierphone As Global.System.Data.DataColumn
        
        Private columnSuppliercountry As Global.System.Data.DataColumn
        
        Private columnSuppliercity As Global.System.Data.DataColumn
        
        Private columnSupplieraddress As Global.System.Data.DataColumn
        
        Private columnSuppliername As Global.System.Data.DataColumn
        
        Private columnSupplierId As Global.System.Data.DataColumn
        
        Private columnOrderinvoicenumber As Global.System.Data.DataColumn
        
        Private columnOrderdate As Global.System.Data.DataColumn
        
        Private columnOrderamount As Global.System.Data.DataColumn
        
        Private columnFundingSource As Global.System.Data.DataColumn
        
        Private columnFundingSourceaddress As Global.System.Data.DataColumn
        
        Private columnFundingSourcecity As Global.System.Data.DataColumn
        
        Private columnFundingSourcecountry As Global.System.Data.DataColumn
        
        Private columnRequestedBy As Global.System.Data.DataColumn
        
        Private columnReqSalutation As Global.System.Data.DataColumn
        
        Private columnReqEmployeeMiddleName As Global.System.Data.DataColumn
        
        Private columnReqEmployeeLastName As Global.System.Data.DataColumn
        
        Private columnReqEmployeename As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtPurchaseOrder"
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
        Public ReadOnly Property OrderStatusRemarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderStatusRemarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PaymentTermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentTerm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalLevyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalLevy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DeliveryTermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeliveryTerm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrderTaxPaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderTaxPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PurchaseOrderTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchaseOrderType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrderDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalDiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SupplierphoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupplierphone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SuppliercountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuppliercountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SuppliercityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuppliercity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SupplieraddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupplieraddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SuppliernameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuppliername
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SupplierIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupplierId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrderinvoicenumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderinvoicenumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrderdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OrderamountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderamount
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
        Public ReadOnly Property FundingSourceaddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundingSourceaddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundingSourcecityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundingSourcecity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FundingSourcecountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFundingSourcecountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RequestedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRequestedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReqSalutationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReqSalutation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReqEmployeeMiddleNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReqEmployeeMiddleName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReqEmployeeLastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReqEmployeeLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReqEmployeenameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReqEmployeename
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtPurchaseOrderRow
            Get
                Return CType(Me.Rows(index),dtPurchaseOrderRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtPurchaseOrderRowChanging As dtPurchaseOrderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtPurchaseOrderRowChanged As dtPurchaseOrderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtPurchaseOrderRowDeleting As dtPurchaseOrderRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtPurchaseOrderRowDeleted As dtPurchaseOrderRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AdddtPurchaseOrderRow(ByVal row As dtPurchaseOrderRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AdddtPurchaseOrderRow( _
                    ByVal OrderStatusRemarks As String,  _
                    ByVal PaymentTerm As String,  _
                    ByVal TotalLevy As Decimal,  _
                    ByVal DeliveryTerm As String,  _
                    ByVal OrderTaxPaid As Decimal,  _
                    ByVal PurchaseOrderType As String,  _
                    ByVal OrderDescription As String,  _
                    ByVal TotalDiscount As Decimal,  _
                    ByVal Supplierphone As String,  _
                    ByVal Suppliercountry As String,  _
                    ByVal Suppliercity As String,  _
                    ByVal Supplieraddress As String,  _
                    ByVal Suppliername As String,  _
                    ByVal SupplierId As String,  _
                    ByVal Orderinvoicenumber As String,  _
                    ByVal Orderdate As Date,  _
                    ByVal Orderamount As Decimal,  _
                    ByVal FundingSource As String,  _
                    ByVal FundingSourceaddress As String,  _
                    ByVal FundingSourcecity As String,  _
                    ByVal FundingSourcecountry As String,  _
                    ByVal RequestedBy As String,  _
                    ByVal ReqSalutation As String,  _
                    ByVal ReqEmployeeMiddleName As String,  _
                    ByVal ReqEmployeeLastName As String,  _
                    ByVal ReqEmployeename As String) As dtPurchaseOrderRow
            Dim rowdtPurchaseOrderRow As dtPurchaseOrderRow = CType(Me.NewRow,dtPurchaseOrderRow)
            Dim columnValuesArray() As Object = New Object() {OrderStatusRemarks, PaymentTerm, TotalLevy, DeliveryTerm, OrderTaxPaid, PurchaseOrderType, OrderDescription, TotalDiscount, Supplierphone, Suppliercountry, Suppliercity, Supplieraddress, Suppliername, SupplierId, Orderinvoicenumber, Orderdate, Orderamount, FundingSource, FundingSourceaddress, FundingSourcecity, FundingSourcecountry, RequestedBy, ReqSalutation, ReqEmployeeMiddleName, ReqEmployeeLastName, ReqEmployeename}
            rowdtPurchaseOrderRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtPurchaseOrderRow)
            Return rowdtPurchaseOrderRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtPurchaseOrderDataTable = CType(MyBase.Clone,dtPurchaseOrderDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtPurchaseOrderDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnOrderStatusRemarks = MyBase.Columns("OrderStatusRemarks")
            Me.columnPaymentTerm = MyBase.Columns("PaymentTerm")
            Me.columnTotalLevy = MyBase.Columns("TotalLevy")
            Me.columnDeliveryTerm = MyBase.Columns("DeliveryTerm")
            Me.columnOrderTaxPaid = MyBase.Columns("OrderTaxPaid")
            Me.columnPurchaseOrderType = MyBase.Columns("PurchaseOrderType")
            Me.columnOrderDescription = MyBase.Columns("OrderDescription")
            Me.columnTotalDiscount = MyBase.Columns("TotalDiscount")
            Me.columnSupplierphone = MyBase.Columns("Supplierphone")
            Me.columnSuppliercountry = MyBase.Columns("Suppliercountry")
            Me.columnSuppliercity = MyBase.Columns("Suppliercity")
            Me.columnSupplieraddress = MyBase.Columns("Supplieraddress")
            Me.columnSuppliername = MyBase.Columns("Suppliername")
            Me.columnSupplierId = MyBase.Columns("SupplierId")
            Me.columnOrderinvoicenumber = MyBase.Columns("Orderinvoicenumber")
            Me.columnOrderdate = MyBase.Columns("Orderdate")
            Me.columnOrderamount = MyBase.Columns("Orderamount")
            Me.columnFundingSource = MyBase.Columns("FundingSource")
            Me.columnFundingSourceaddress = MyBase.Columns("FundingSourceaddress")
            Me.columnFundingSourcecity = MyBase.Columns("FundingSourcecity")
            Me.columnFundingSourcecountry = MyBase.Columns("FundingSourcecountry")
            Me.columnRequestedBy = MyBase.Columns("RequestedBy")
            Me.columnReqSalutation = MyBase.Columns("ReqSalutation")
            Me.columnReqEmployeeMiddleName = MyBase.Columns("ReqEmployeeMiddleName")
            Me.columnReqEmployeeLastName = MyBase.Columns("ReqEmployeeLastName")
            Me.columnReqEmployeename = MyBase.Columns("ReqEmployeename")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnOrderStatusRemarks = New Global.System.Data.DataColumn("OrderStatusRemarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderStatusRemarks)
            Me.columnPaymentTerm = New Global.System.Data.DataColumn("PaymentTerm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentTerm)
            Me.columnTotalLevy = New Global.System.Data.DataColumn("TotalLevy", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalLevy)
            Me.columnDeliveryTerm = New Global.System.Data.DataColumn("DeliveryTerm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeliveryTerm)
            Me.columnOrderTaxPaid = New Global.System.Data.DataColumn("OrderTaxPaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderTaxPaid)
            Me.columnPurchaseOrderType = New Global.System.Data.DataColumn("PurchaseOrderType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchaseOrderType)
            Me.columnOrderDescription = New Global.System.Data.DataColumn("OrderDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderDescription)
            Me.columnTotalDiscount = New Global.System.Data.DataColumn("TotalDiscount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalDiscount)
            Me.columnSupplierphone = New Global.System.Data.DataColumn("Supplierphone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierphone)
            Me.columnSuppliercountry = New Global.System.Data.DataColumn("Suppliercountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuppliercountry)
            Me.columnSuppliercity = New Global.System.Data.DataColumn("Suppliercity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuppliercity)
            Me.columnSupplieraddress = New Global.System.Data.DataColumn("Supplieraddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplieraddress)
            Me.columnSuppliername = New Global.System.Data.DataColumn("Suppliername", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuppliername)
            Me.columnSupplierId = New Global.System.Data.DataColumn("SupplierId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierId)
            Me.columnOrderinvoicenumber = New Global.System.Data.DataColumn("Orderinvoicenumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderinvoicenumber)
            Me.columnOrderdate = New Global.System.Data.DataColumn("Orderdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderdate)
            Me.columnOrderamount = New Global.System.Data.DataColumn("Orderamount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderamount)
            Me.columnFundingSource = New Global.System.Data.DataColumn("FundingSource", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundingSource)
            Me.columnFundingSourceaddress = New Global.System.Data.DataColumn("FundingSourceaddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundingSourceaddress)
            Me.columnFundingSourcecity = New Global.System.Data.DataColumn("FundingSourcecity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundingSourcecity)
            Me.columnFundingSourcecountry = New Global.System.Data.DataColumn("FundingSourcecountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFundingSourcecountry)
            Me.columnRequestedBy = New Global.System.Data.DataColumn("RequestedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestedBy)
            Me.columnReqSalutation = New Global.System.Data.DataColumn("ReqSalutation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReqSalutation)
            Me.columnReqEmployeeMiddleName = New Global.System.Data.DataColumn("ReqEmployeeMiddleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReqEmployeeMiddleName)
            Me.columnReqEmployeeLastName = New Global.System.Data.DataColumn("ReqEmployeeLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReqEmployeeLastName)
            Me.columnReqEmployeename = New Global.System.Data.DataColumn("ReqEmployeename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReqEmployeename)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewdtPurchaseOrderRow() As dtPurchaseOrderRow
            Return CType(Me.NewRow,dtPurchaseOrderRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtPurchaseOrderRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtPurchaseOrderRow)
        End Function
        
    End Class
    
End Class
