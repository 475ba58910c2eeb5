Option Strict Off
Option Explicit On

Partial Public Class dsReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ClientBillsDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClientBillsRow)
        
        Private columnbillamount As Global.System.Data.DataColumn
        
        Private _columnChargeCType_ As Global.System.Data.DataColumn
        
        Private columnUnitMeasure As Global.System.Data.DataColumn
        
        Private columnChargeName As Global.System.Data.DataColumn
        
        Private columnAccountItemBalance As Global.System.Data.DataColumn
        
        Private columnAccountItemType As Global.System.Data.DataColumn
        
        Private columnAccountItemName As Global.System.Data.DataColumn
        
        Private columnBillDetails As Global.System.Data.DataColumn
        
        Private columnCurrencyRate As Global.System.Data.DataColumn
        
        Private columnCurrencyUnitMultiple As Global.System.Data.DataColumn
        
        Private columnCurrencySymbol As Global.System.Data.DataColumn
        
        Private columnExchangeRate As Global.System.Data.DataColumn
        
        Private columnBillCostPrice As Global.System.Data.DataColumn
        
        Private columnBillQty As Global.System.Data.DataColumn
        
        Private columnbillTotal As Global.System.Data.DataColumn
        
        Private columnbillDescription As Global.System.Data.DataColumn
        
        Private columnVendorPhone As Global.System.Data.DataColumn
        
        Private columnVendorName As Global.System.Data.DataColumn
        
        Private columnbilldate As Global.System.Data.DataColumn
        
        Private columnbillinvoicenumber As Global.System.Data.DataColumn
        
        Private columnbillbalance As Global.System.Data.DataColumn
        
        Private columnbilltotalpaid As Global.System.Data.DataColumn
        
        Private columnTotalBillAmount As Global.System.Data.DataColumn
        
        Private columnTotalPayments As Global.System.Data.DataColumn
        
        Private columnTotalBills As Global.System.Data.DataColumn
        
        Private columnTotalPaidAmount As Global.System.Data.DataColumn
        
        Private columnTotalAmountPaidDuringPeriod As Global.System.Data.DataColumn
        
        Private columnTotalBalance As Global.System.Data.DataColumn
        
        Private columnbillamountpaid As Global.System.Data.DataColumn
        
        Private columnRemainingBalance As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ClientBillsRowChanged As ClientBillsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ClientBillsRowDeleting As ClientBillsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event ClientBillsRowDeleted As ClientBillsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddClientBillsRow(ByVal row As ClientBillsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddClientBillsRow( _
                    ByVal billamount As Decimal,  _
                    ByVal _ChargeCType_ As String,  _
                    ByVal UnitMeasure As String,  _
                    ByVal ChargeName As String,  _
                    ByVal AccountItemBalance As String,  _
                    ByVal AccountItemType As String,  _
                    ByVal AccountItemName As String,  _
                    ByVal BillDetails As String,  _
                    ByVal CurrencyRate As Decimal,  _
                    ByVal CurrencyUnitMultiple As String,  _
                    ByVal CurrencySymbol As String,  _
                    ByVal ExchangeRate As Decimal,  _
                    ByVal BillCostPrice As Decimal,  _
                    ByVal BillQty As String,  _
                    ByVal billTotal As Decimal,  _
                    ByVal billDescription As String,  _
                    ByVal VendorPhone As String,  _
                    ByVal VendorName As String,  _
                    ByVal billdate As Date,  _
                    ByVal billinvoicenumber As String,  _
                    ByVal billbalance As Decimal,  _
                    ByVal billtotalpaid As Decimal,  _
                    ByVal TotalBillAmount As Decimal,  _
                    ByVal TotalPayments As Decimal,  _
                    ByVal TotalBills As Decimal,  _
                    ByVal TotalPaidAmount As Decimal,  _
                    ByVal TotalAmountPaidDuringPeriod As Decimal,  _
                    ByVal TotalBalance As Decimal,  _
                    ByVal billamountpaid As Decimal,  _
                    ByVal RemainingBalance As Decimal) As ClientBillsRow
            Dim rowClientBillsRow As ClientBillsRow = CType(Me.NewRow,ClientBillsRow)
            Dim columnValuesArray() As Object = New Object() {billamount, _ChargeCType_, UnitMeasure, ChargeName, AccountItemBalance, AccountItemType, AccountItemName, BillDetails, CurrencyRate, CurrencyUnitMultiple, CurrencySymbol, ExchangeRate, BillCostPrice, BillQty, billTotal, billDescription, VendorPhone, VendorName, billdate, billinvoicenumber, billbalance, billtotalpaid, TotalBillAmount, TotalPayments, TotalBills, TotalPaidAmount, TotalAmountPaidDuringPeriod, TotalBalance, billamountpaid, RemainingBalance}
            rowClientBillsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClientBillsRow)
            Return rowClientBillsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ClientBillsDataTable = CType(MyBase.Clone,ClientBillsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClientBillsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnbillamount = MyBase.Columns("billamount")
            Me._columnChargeCType_ = MyBase.Columns("ChargeCType"&Global.Microsoft.VisualBasic.ChrW(10)&"")
            Me.columnUnitMeasure = MyBase.Columns("UnitMeasure")
            Me.columnChargeName = MyBase.Columns("ChargeName")
            Me.columnAccountItemBalance = MyBase.Columns("AccountItemBalance")
            Me.columnAccountItemType = MyBase.Columns("AccountItemType")
            Me.columnAccountItemName = MyBase.Columns("AccountItemName")
            Me.columnBillDetails = MyBase.Columns("BillDetails")
            Me.columnCurrencyRate = MyBase.Columns("CurrencyRate")
            Me.columnCurrencyUnitMultiple = MyBase.Columns("CurrencyUnitMultiple")
            Me.columnCurrencySymbol = MyBase.Columns("CurrencySymbol")
            Me.columnExchangeRate = MyBase.Columns("ExchangeRate")
            Me.columnBillCostPrice = MyBase.Columns("BillCostPrice")
            Me.columnBillQty = MyBase.Columns("BillQty")
            Me.columnbillTotal = MyBase.Columns("billTotal")
            Me.columnbillDescription = MyBase.Columns("billDescription")
            Me.columnVendorPhone = MyBase.Columns("VendorPhone")
            Me.columnVendorName = MyBase.Columns("VendorName")
            Me.columnbilldate = MyBase.Columns("billdate")
            Me.columnbillinvoicenumber = MyBase.Columns("billinvoicenumber")
            Me.columnbillbalance = MyBase.Columns("billbalance")
            Me.columnbilltotalpaid = MyBase.Columns("billtotalpaid")
            Me.columnTotalBillAmount = MyBase.Columns("TotalBillAmount")
            Me.columnTotalPayments = MyBase.Columns("TotalPayments")
            Me.columnTotalBills = MyBase.Columns("TotalBills")
            Me.columnTotalPaidAmount = MyBase.Columns("TotalPaidAmount")
            Me.columnTotalAmountPaidDuringPeriod = MyBase.Columns("TotalAmountPaidDuringPeriod")
            Me.columnTotalBalance = MyBase.Columns("TotalBalance")
            Me.columnbillamountpaid = MyBase.Columns("billamountpaid")
            Me.columnRemainingBalance = MyBase.Columns("RemainingBalance")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnbillamount = New Global.System.Data.DataColumn("billamount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbillamount)
            Me._columnChargeCType_ = New Global.System.Data.DataColumn("ChargeCType"&Global.Microsoft.VisualBasic.ChrW(10)&"", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnChargeCType_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnChargeCType_")
            Me._columnChargeCType_.ExtendedProperties.Add("Generator_UserColumnName", "ChargeCType"&Global.Microsoft.VisualBasic.ChrW(10)&"")
            MyBase.Columns.Add(Me._columnChargeCType_)
            Me.columnUnitMeasure = New Global.System.Data.DataColumn("UnitMeasure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitMeasure)
            Me.columnChargeName = New Global.System.Data.DataColumn("ChargeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChargeName)
            Me.columnAccountItemBalance = New Global.System.Data.DataColumn("AccountItemBalance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountItemBalance)
            Me.columnAccountItemType = New Global.System.Data.DataColumn("AccountItemType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountItemType)
            Me.columnAccountItemName = New Global.System.Data.DataColumn("AccountItemName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccountItemName)
            Me.columnBillDetails = New Global.System.Data.DataColumn("BillDetails", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillDetails)
            Me.columnCurrencyRate = New Global.System.Data.DataColumn("CurrencyRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyRate)
            Me.columnCurrencyUnitMultiple = New Global.System.Data.DataColumn("CurrencyUnitMultiple", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyUnitMultiple)
            Me.columnCurrencySymbol = New Global.System.Data.DataColumn("CurrencySymbol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencySymbol)
            Me.columnExchangeRate = New Global.System.Data.DataColumn("ExchangeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchangeRate)
            Me.columnBillCostPrice = New Global.System.Data.DataColumn("BillCostPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillCostPrice)
            Me.columnBillQty = New Global.System.Data.DataColumn("BillQty", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillQty)
            Me.columnbillTotal = New Global.System.Data.DataColumn("billTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbillTotal)
            Me.columnbillDescription = New Global.System.Data.DataColumn("billDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbillDescription)
            Me.columnVendorPhone = New Global.System.Data.DataColumn("VendorPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendorPhone)
            Me.columnVendorName = New Global.System.Data.DataColumn("VendorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendorName)
            Me.columnbilldate = New Global.System.Data.DataColumn("billdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbilldate)
            Me.columnbillinvoicenumber = New Global.System.Data.DataColumn("billinvoicenumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbillinvoicenumber)
            Me.columnbillbalance = New Global.System.Data.DataColumn("billbalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbillbalance)
            Me.columnbilltotalpaid = New Global.System.Data.DataColumn("billtotalpaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbilltotalpaid)
            Me.columnTotalBillAmount = New Global.System.Data.DataColumn("TotalBillAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalBillAmount)
            Me.columnTotalPayments = New Global.System.Data.DataColumn("TotalPayments", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalPayments)
            Me.columnTotalBills = New Global.System.Data.DataColumn("TotalBills", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalBills)
            Me.columnTotalPaidAmount = New Global.System.Data.DataColumn("TotalPaidAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalPaidAmount)
            Me.columnTotalAmountPaidDuringPeriod = New Global.System.Data.DataColumn("TotalAmountPaidDuringPeriod", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAmountPaidDuringPeriod)
            Me.columnTotalBalance = New Global.System.Data.DataColumn("TotalBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalBalance)
            Me.columnbillamountpaid = New Global.System.Data.DataColumn("billamountpaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbillamountpaid)
            Me.columnRemainingBalance = New Global.System.Data.DataColumn("RemainingBalance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemainingBalance)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewClientBillsRow() As ClientBillsRow
            Return CType(Me.NewRow,ClientBillsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClientBillsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClientBillsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ClientBillsRowChangedEvent) Is Nothing) Then
                RaiseEvent ClientBillsRowChanged(Me, New ClientBillsRowChangeEvent(CType(e.Row,ClientBillsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ClientBillsRowChangingEvent) Is Nothing) Then
                RaiseEvent ClientBillsRowChanging(Me, New ClientBillsRowChangeEvent(CType(e.Row,ClientBillsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ClientBillsRowDeletedEvent) Is Nothing) Then
                RaiseEvent ClientBillsRowDeleted(Me, New ClientBillsRowChangeEvent(CType(e.Row,ClientBillsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ClientBillsRowDeletingEvent) Is Nothing) Then
                RaiseEvent ClientBillsRowDeleting(Me, New ClientBillsRowChangeEvent(CType(e.Row,ClientBillsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveClientBillsRow(ByVal row As ClientBillsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsReports = New dsReports()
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
            attribute2.FixedValue = "ClientBillsDataTable"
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
    Partial Public Class DataTable2DataTable
        Inherits Global.System.Data.TypedTableBase(Of DataTable2Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DataTable2"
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DataTable2Row
            Get
                Return CType(Me.Rows(index),DataTable2Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DataTable2RowChanging As DataTable2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DataTable2RowChanged As DataTable2RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DataTable2RowDeleting As DataTable2RowChangeEventHandler
        
    End Class
    
End Class
