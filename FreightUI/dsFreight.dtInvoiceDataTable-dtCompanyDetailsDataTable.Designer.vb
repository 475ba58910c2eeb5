Option Strict Off
Option Explicit On

Partial Public Class dsFreight
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtInvoiceDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtInvoiceRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AdddtInvoiceRow( _
                    ByVal invoicenumber As String,  _
                    ByVal billoflading As String,  _
                    ByVal housebilloflading As String,  _
                    ByVal ContainerNumber As String,  _
                    ByVal ClientName As String,  _
                    ByVal invoiceamount As Decimal,  _
                    ByVal vesselname As String,  _
                    ByVal voyage As String,  _
                    ByVal eta As Date,  _
                    ByVal sailingdate As Date,  _
                    ByVal invoicedate As Date,  _
                    ByVal sealnumber As String,  _
                    ByVal supplementary As Short,  _
                    ByVal clientnumber As String,  _
                    ByVal clientaddress As String,  _
                    ByVal clientcity As String,  _
                    ByVal cepsrotation As String,  _
                    ByVal NoofUnits As String,  _
                    ByVal Drivername As String,  _
                    ByVal vehiclereg As String,  _
                    ByVal remarks As String,  _
                    ByVal transportDestination As String,  _
                    ByVal containertypename As String,  _
                    ByVal containertype As String,  _
                    ByVal invoicenotes As String,  _
                    ByVal JobNumber As String,  _
                    ByVal JobType As String,  _
                    ByVal shippinglineName As String,  _
                    ByVal JobDescription As String,  _
                    ByVal ContainerMix As String,  _
                    ByVal GrossWeight As Decimal,  _
                    ByVal TotalLevy As Decimal,  _
                    ByVal CurrencySymbol As String,  _
                    ByVal Currencyname As String,  _
                    ByVal exchangerate As Decimal,  _
                    ByVal CurrencyUnitMultiple As String,  _
                    ByVal CurrencyUnit As String,  _
                    ByVal Credit As Decimal,  _
                    ByVal DiscountAmount As Decimal,  _
                    ByVal TotalAmountDue As Decimal,  _
                    ByVal totalamountpaid As Decimal,  _
                    ByVal DateDocReceived As Date,  _
                    ByVal ReferenceNumber As String,  _
                    ByVal BLJobNumber As String,  _
                    ByVal Terms As String,  _
                    ByVal ContactName As String,  _
                    ByVal dischargeport As String,  _
                    ByVal loadingport As String,  _
                    ByVal placeofdelivery As String,  _
                    ByVal InvoiceType As String,  _
                    ByVal TermsOfSale As String,  _
                    ByVal Description As String,  _
                    ByVal TIN As String) As dtInvoiceRow
            Dim row1 As dtInvoiceRow = CType(Me.NewRow,dtInvoiceRow)
            Dim columnValuesArray() As Object = New Object() {invoicenumber, billoflading, housebilloflading, ContainerNumber, ClientName, invoiceamount, vesselname, voyage, eta, sailingdate, invoicedate, sealnumber, supplementary, clientnumber, clientaddress, clientcity, cepsrotation, NoofUnits, Drivername, vehiclereg, remarks, transportDestination, containertypename, containertype, invoicenotes, JobNumber, JobType, shippinglineName, JobDescription, ContainerMix, GrossWeight, TotalLevy, CurrencySymbol, Currencyname, exchangerate, CurrencyUnitMultiple, CurrencyUnit, Credit, DiscountAmount, TotalAmountDue, totalamountpaid, DateDocReceived, ReferenceNumber, BLJobNumber, Terms, ContactName, dischargeport, loadingport, placeofdelivery, InvoiceType, TermsOfSale, Description, TIN}
            row1.ItemArray = columnValuesArray
            Me.Rows.Add(row1)
            Return row1
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtInvoiceDataTable = CType(MyBase.Clone,dtInvoiceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtInvoiceDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columninvoicenumber = MyBase.Columns("invoicenumber")
            Me.columnbilloflading = MyBase.Columns("billoflading")
            Me.columnhousebilloflading = MyBase.Columns("housebilloflading")
            Me.columnContainerNumber = MyBase.Columns("ContainerNumber")
            Me.columnClientName = MyBase.Columns("ClientName")
            Me.columninvoiceamount = MyBase.Columns("invoiceamount")
            Me.columnvesselname = MyBase.Columns("vesselname")
            Me.columnvoyage = MyBase.Columns("voyage")
            Me.columneta = MyBase.Columns("eta")
            Me.columnsailingdate = MyBase.Columns("sailingdate")
            Me.columninvoicedate = MyBase.Columns("invoicedate")
            Me.columnsealnumber = MyBase.Columns("sealnumber")
            Me.columnsupplementary = MyBase.Columns("supplementary")
            Me.columnclientnumber = MyBase.Columns("clientnumber")
            Me.columnclientaddress = MyBase.Columns("clientaddress")
            Me.columnclientcity = MyBase.Columns("clientcity")
            Me.columncepsrotation = MyBase.Columns("cepsrotation")
            Me.columnNoofUnits = MyBase.Columns("NoofUnits")
            Me.columnDrivername = MyBase.Columns("Drivername")
            Me.columnvehiclereg = MyBase.Columns("vehiclereg")
            Me.columnremarks = MyBase.Columns("remarks")
            Me.columntransportDestination = MyBase.Columns("transportDestination")
            Me.columncontainertypename = MyBase.Columns("containertypename")
            Me.columncontainertype = MyBase.Columns("containertype")
            Me.columninvoicenotes = MyBase.Columns("invoicenotes")
            Me.columnJobNumber = MyBase.Columns("JobNumber")
            Me.columnJobType = MyBase.Columns("JobType")
            Me.columnshippinglineName = MyBase.Columns("shippinglineName")
            Me.columnJobDescription = MyBase.Columns("JobDescription")
            Me.columnContainerMix = MyBase.Columns("ContainerMix")
            Me.columnGrossWeight = MyBase.Columns("GrossWeight")
            Me.columnTotalLevy = MyBase.Columns("TotalLevy")
            Me.columnCurrencySymbol = MyBase.Columns("CurrencySymbol")
            Me.columnCurrencyname = MyBase.Columns("Currencyname")
            Me.columnexchangerate = MyBase.Columns("exchangerate")
            Me.columnCurrencyUnitMultiple = MyBase.Columns("CurrencyUnitMultiple")
            Me.columnCurrencyUnit = MyBase.Columns("CurrencyUnit")
            Me.columnCredit = MyBase.Columns("Credit")
            Me.columnDiscountAmount = MyBase.Columns("DiscountAmount")
            Me.columnTotalAmountDue = MyBase.Columns("TotalAmountDue")
            Me.columntotalamountpaid = MyBase.Columns("totalamountpaid")
            Me.columnDateDocReceived = MyBase.Columns("DateDocReceived")
            Me.columnReferenceNumber = MyBase.Columns("ReferenceNumber")
            Me.columnBLJobNumber = MyBase.Columns("BLJobNumber")
            Me.columnTerms = MyBase.Columns("Terms")
            Me.columnContactName = MyBase.Columns("ContactName")
            Me.columndischargeport = MyBase.Columns("dischargeport")
            Me.columnloadingport = MyBase.Columns("loadingport")
            Me.columnplaceofdelivery = MyBase.Columns("placeofdelivery")
            Me.columnInvoiceType = MyBase.Columns("InvoiceType")
            Me.columnTermsOfSale = MyBase.Columns("TermsOfSale")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnTIN = MyBase.Columns("TIN")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columninvoicenumber = New Global.System.Data.DataColumn("invoicenumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvoicenumber)
            Me.columnbilloflading = New Global.System.Data.DataColumn("billoflading", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbilloflading)
            Me.columnhousebilloflading = New Global.System.Data.DataColumn("housebilloflading", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhousebilloflading)
            Me.columnContainerNumber = New Global.System.Data.DataColumn("ContainerNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContainerNumber)
            Me.columnClientName = New Global.System.Data.DataColumn("ClientName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientName)
            Me.columninvoiceamount = New Global.System.Data.DataColumn("invoiceamount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvoiceamount)
            Me.columnvesselname = New Global.System.Data.DataColumn("vesselname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvesselname)
            Me.columnvoyage = New Global.System.Data.DataColumn("voyage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvoyage)
            Me.columneta = New Global.System.Data.DataColumn("eta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneta)
            Me.columnsailingdate = New Global.System.Data.DataColumn("sailingdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsailingdate)
            Me.columninvoicedate = New Global.System.Data.DataColumn("invoicedate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvoicedate)
            Me.columnsealnumber = New Global.System.Data.DataColumn("sealnumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsealnumber)
            Me.columnsupplementary = New Global.System.Data.DataColumn("supplementary", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsupplementary)
            Me.columnclientnumber = New Global.System.Data.DataColumn("clientnumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclientnumber)
            Me.columnclientaddress = New Global.System.Data.DataColumn("clientaddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclientaddress)
            Me.columnclientcity = New Global.System.Data.DataColumn("clientcity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclientcity)
            Me.columncepsrotation = New Global.System.Data.DataColumn("cepsrotation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncepsrotation)
            Me.columnNoofUnits = New Global.System.Data.DataColumn("NoofUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoofUnits)
            Me.columnDrivername = New Global.System.Data.DataColumn("Drivername", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrivername)
            Me.columnvehiclereg = New Global.System.Data.DataColumn("vehiclereg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvehiclereg)
            Me.columnremarks = New Global.System.Data.DataColumn("remarks", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnremarks)
            Me.columntransportDestination = New Global.System.Data.DataColumn("transportDestination", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransportDestination)
            Me.columncontainertypename = New Global.System.Data.DataColumn("containertypename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontainertypename)
            Me.columncontainertype = New Global.System.Data.DataColumn("containertype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontainertype)
            Me.columninvoicenotes = New Global.System.Data.DataColumn("invoicenotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvoicenotes)
            Me.columnJobNumber = New Global.System.Data.DataColumn("JobNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobNumber)
            Me.columnJobType = New Global.System.Data.DataColumn("JobType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobType)
            Me.columnshippinglineName = New Global.System.Data.DataColumn("shippinglineName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnshippinglineName)
            Me.columnJobDescription = New Global.System.Data.DataColumn("JobDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobDescription)
            Me.columnContainerMix = New Global.System.Data.DataColumn("ContainerMix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContainerMix)
            Me.columnGrossWeight = New Global.System.Data.DataColumn("GrossWeight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossWeight)
            Me.columnTotalLevy = New Global.System.Data.DataColumn("TotalLevy", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalLevy)
            Me.columnCurrencySymbol = New Global.System.Data.DataColumn("CurrencySymbol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencySymbol)
            Me.columnCurrencyname = New Global.System.Data.DataColumn("Currencyname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyname)
            Me.columnexchangerate = New Global.System.Data.DataColumn("exchangerate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexchangerate)
            Me.columnCurrencyUnitMultiple = New Global.System.Data.DataColumn("CurrencyUnitMultiple", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyUnitMultiple)
            Me.columnCurrencyUnit = New Global.System.Data.DataColumn("CurrencyUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyUnit)
            Me.columnCredit = New Global.System.Data.DataColumn("Credit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCredit)
            Me.columnDiscountAmount = New Global.System.Data.DataColumn("DiscountAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiscountAmount)
            Me.columnTotalAmountDue = New Global.System.Data.DataColumn("TotalAmountDue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAmountDue)
            Me.columntotalamountpaid = New Global.System.Data.DataColumn("totalamountpaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotalamountpaid)
            Me.columnDateDocReceived = New Global.System.Data.DataColumn("DateDocReceived", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateDocReceived)
            Me.columnReferenceNumber = New Global.System.Data.DataColumn("ReferenceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenceNumber)
            Me.columnBLJobNumber = New Global.System.Data.DataColumn("BLJobNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBLJobNumber)
            Me.columnTerms = New Global.System.Data.DataColumn("Terms", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerms)
            Me.columnContactName = New Global.System.Data.DataColumn("ContactName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactName)
            Me.columndischargeport = New Global.System.Data.DataColumn("dischargeport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndischargeport)
            Me.columnloadingport = New Global.System.Data.DataColumn("loadingport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnloadingport)
            Me.columnplaceofdelivery = New Global.System.Data.DataColumn("placeofdelivery", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnplaceofdelivery)
            Me.columnInvoiceType = New Global.System.Data.DataColumn("InvoiceType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceType)
            Me.columnTermsOfSale = New Global.System.Data.DataColumn("TermsOfSale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTermsOfSale)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnTIN = New Global.System.Data.DataColumn("TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIN)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewdtInvoiceRow() As dtInvoiceRow
            Return CType(Me.NewRow,dtInvoiceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtInvoiceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtInvoiceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtInvoiceRowChanged(Me, New dtInvoiceRowChangeEvent(CType(e.Row,dtInvoiceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtInvoiceRowChanging(Me, New dtInvoiceRowChangeEvent(CType(e.Row,dtInvoiceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtInvoiceRowDeleted(Me, New dtInvoiceRowChangeEvent(CType(e.Row,dtInvoiceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtInvoiceRowDeleting(Me, New dtInvoiceRowChangeEvent(CType(e.Row,dtInvoiceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovedtInvoiceRow(ByVal row As dtInvoiceRow)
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
            attribute2.FixedValue = "dtInvoiceDataTable"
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
        
        Private Sub dtInvoiceDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.CurrencySymbolColumn.ColumnName) Then
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtCompanyDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtCompanyDetailsRow)
        
        Private columnCompanyName As Global.System.Data.DataColumn
        
        Private columnCompanyAddress As Global.System.Data.DataColumn
        
        Private columncompanyCity As Global.System.Data.DataColumn
        
        Private columncompanyphone As Global.System.Data.DataColumn
        
        Private columncompanyemail As Global.System.Data.DataColumn
        
        Private columncompanyfax As Global.System.Data.DataColumn
        
        Private columnlogo As Global.System.Data.DataColumn
        
        Private columncompanycountry As Global.System.Data.DataColumn
        
        Private columnBankAccount As Global.System.Data.DataColumn
        
        Private columnBankName As Global.System.Data.DataColumn
        
        Private columnssno As Global.System.Data.DataColumn
        
        Private columntaxNo As Global.System.Data.DataColumn
        
        Private columnTaxFileNo As Global.System.Data.DataColumn
        
        Private columnSSFileNo As Global.System.Data.DataColumn
        
        Private columnVATReg As Global.System.Data.DataColumn
        
        Private columnTier2No As Global.System.Data.DataColumn
        
        Private columnGPSCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtCompanyDetails"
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
        Public ReadOnly Property CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CompanyAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property companyCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompanyCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property companyphoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompanyphone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property companyemailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompanyemail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property companyfaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompanyfax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property logoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlogo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property companycountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncompanycountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankAccountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankAccount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BankNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ssnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnssno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property taxNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TaxFileNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxFileNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SSFileNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSFileNo
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtCompanyDetailsRowChanging As dtCompanyDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtCompanyDetailsRowChanged As dtCompanyDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtCompanyDetailsRowDeleting As dtCompanyDetailsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtCompanyDetailsRowDeleted As dtCompanyDetailsRowChangeEventHandler
        
    End Class
    
End Class
