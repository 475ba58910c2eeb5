Partial Public Class dsInvoiceDetail
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtCurrencyInvoiceDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtCurrencyInvoiceDetailRow)
        
        Private columnchargeid As Global.System.Data.DataColumn
        
        Private columnNoOfLocationUnits As Global.System.Data.DataColumn
        
        Private columnNoOfItemsInPkg As Global.System.Data.DataColumn
        
        Private columnNoOfItemsCollected As Global.System.Data.DataColumn
        
        Private columnPackageStatus As Global.System.Data.DataColumn
        
        Private columnPackageType As Global.System.Data.DataColumn
        
        Private columnItemCategory As Global.System.Data.DataColumn
        
        Private columnQuantity As Global.System.Data.DataColumn
        
        Private columnShelfTypeQty As Global.System.Data.DataColumn
        
        Private columnCostPerUnit As Global.System.Data.DataColumn
        
        Private columnUnit As Global.System.Data.DataColumn
        
        Private columnDateReceived As Global.System.Data.DataColumn
        
        Private columnInvoiceID As Global.System.Data.DataColumn
        
        Private columnComments As Global.System.Data.DataColumn
        
        Private columnOutgoingQty As Global.System.Data.DataColumn
        
        Private columnItemDescription As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnCargoReleaseNo As Global.System.Data.DataColumn
        
        Private columnSerialNo As Global.System.Data.DataColumn
        
        Private columnUnitMeasure As Global.System.Data.DataColumn
        
        Private columnchargename As Global.System.Data.DataColumn
        
        Private columnRate As Global.System.Data.DataColumn
        
        Private columnQty As Global.System.Data.DataColumn
        
        Private columnchargetype As Global.System.Data.DataColumn
        
        Private columntotalcharge As Global.System.Data.DataColumn
        
        Private columnchargetax As Global.System.Data.DataColumn
        
        Private columnchargeamount As Global.System.Data.DataColumn
        
        Private columnEstimateDetailDescription As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtCurrencyInvoiceDetail"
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
        Public ReadOnly Property chargeidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchargeid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NoOfLocationUnitsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoOfLocationUnits
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NoOfItemsInPkgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoOfItemsInPkg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NoOfItemsCollectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoOfItemsCollected
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PackageStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPackageStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PackageTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPackageType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ItemCategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnItemCategory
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
        Public ReadOnly Property ShelfTypeQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShelfTypeQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CostPerUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostPerUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DateReceivedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateReceived
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InvoiceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OutgoingQtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutgoingQty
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
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CargoReleaseNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargoReleaseNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SerialNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UnitMeasureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitMeasure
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
        Public ReadOnly Property RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property chargetypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchargetype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property totalchargeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotalcharge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property chargetaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchargetax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property chargeamountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnchargeamount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EstimateDetailDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstimateDetailDescription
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtCurrencyInvoiceDetailRow
            Get
                Return CType(Me.Rows(index),dtCurrencyInvoiceDetailRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtCurrencyInvoiceDetailRowChanging As dtCurrencyInvoiceDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtCurrencyInvoiceDetailRowChanged As dtCurrencyInvoiceDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtCurrencyInvoiceDetailRowDeleting As dtCurrencyInvoiceDetailRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtCurrencyInvoiceDetailRowDeleted As dtCurrencyInvoiceDetailRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AdddtCurrencyInvoiceDetailRow(ByVal row As dtCurrencyInvoiceDetailRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AdddtCurrencyInvoiceDetailRow( _
                    ByVal chargeid As String,  _
                    ByVal NoOfLocationUnits As Integer,  _
                    ByVal NoOfItemsInPkg As Integer,  _
                    ByVal NoOfItemsCollected As Integer,  _
                    ByVal PackageStatus As String,  _
                    ByVal PackageType As String,  _
                    ByVal ItemCategory As String,  _
                    ByVal Quantity As Integer,  _
                    ByVal ShelfTypeQty As String,  _
                    ByVal CostPerUnit As Decimal,  _
                    ByVal Unit As String,  _
                    ByVal DateReceived As Date,  _
                    ByVal InvoiceID As String,  _
                    ByVal Comments As String,  _
                    ByVal OutgoingQty As Integer,  _
                    ByVal ItemDescription As String,  _
                    ByVal Description As String,  _
                    ByVal CargoReleaseNo As String,  _
                    ByVal SerialNo As String,  _
                    ByVal UnitMeasure As String,  _
                    ByVal chargename As String,  _
                    ByVal Rate As Decimal,  _
                    ByVal Qty As Decimal,  _
                    ByVal chargetype As String,  _
                    ByVal totalcharge As Decimal,  _
                    ByVal chargetax As Decimal,  _
                    ByVal chargeamount As Decimal,  _
                    ByVal EstimateDetailDescription As String) As dtCurrencyInvoiceDetailRow
            Dim rowdtCurrencyInvoiceDetailRow As dtCurrencyInvoiceDetailRow = CType(Me.NewRow,dtCurrencyInvoiceDetailRow)
            Dim columnValuesArray() As Object = New Object() {chargeid, NoOfLocationUnits, NoOfItemsInPkg, NoOfItemsCollected, PackageStatus, PackageType, ItemCategory, Quantity, ShelfTypeQty, CostPerUnit, Unit, DateReceived, InvoiceID, Comments, OutgoingQty, ItemDescription, Description, CargoReleaseNo, SerialNo, UnitMeasure, chargename, Rate, Qty, chargetype, totalcharge, chargetax, chargeamount, EstimateDetailDescription}
            rowdtCurrencyInvoiceDetailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtCurrencyInvoiceDetailRow)
            Return rowdtCurrencyInvoiceDetailRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtCurrencyInvoiceDetailDataTable = CType(MyBase.Clone,dtCurrencyInvoiceDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtCurrencyInvoiceDetailDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnchargeid = MyBase.Columns("chargeid")
            Me.columnNoOfLocationUnits = MyBase.Columns("NoOfLocationUnits")
            Me.columnNoOfItemsInPkg = MyBase.Columns("NoOfItemsInPkg")
            Me.columnNoOfItemsCollected = MyBase.Columns("NoOfItemsCollected")
            Me.columnPackageStatus = MyBase.Columns("PackageStatus")
            Me.columnPackageType = MyBase.Columns("PackageType")
            Me.columnItemCategory = MyBase.Columns("ItemCategory")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnShelfTypeQty = MyBase.Columns("ShelfTypeQty")
            Me.columnCostPerUnit = MyBase.Columns("CostPerUnit")
            Me.columnUnit = MyBase.Columns("Unit")
            Me.columnDateReceived = MyBase.Columns("DateReceived")
            Me.columnInvoiceID = MyBase.Columns("InvoiceID")
            Me.columnComments = MyBase.Columns("Comments")
            Me.columnOutgoingQty = MyBase.Columns("OutgoingQty")
            Me.columnItemDescription = MyBase.Columns("ItemDescription")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnCargoReleaseNo = MyBase.Columns("CargoReleaseNo")
            Me.columnSerialNo = MyBase.Columns("SerialNo")
            Me.columnUnitMeasure = MyBase.Columns("UnitMeasure")
            Me.columnchargename = MyBase.Columns("chargename")
            Me.columnRate = MyBase.Columns("Rate")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnchargetype = MyBase.Columns("chargetype")
            Me.columntotalcharge = MyBase.Columns("totalcharge")
            Me.columnchargetax = MyBase.Columns("chargetax")
            Me.columnchargeamount = MyBase.Columns("chargeamount")
            Me.columnEstimateDetailDescription = MyBase.Columns("EstimateDetailDescription")
        End Sub
        
    End Class
    
End Class
