Option Strict Off
Option Explicit On

Partial Public Class ProjectReport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtMemoDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtMemoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AdddtMemoRow( _
                    ByVal memoID As String,  _
                    ByVal DateTo As Date,  _
                    ByVal Datefrom As Date,  _
                    ByVal Vendorname As String,  _
                    ByVal clientname As String,  _
                    ByVal projecttitle As String,  _
                    ByVal MemoText1 As String,  _
                    ByVal MemoText As String,  _
                    ByVal MemoType As String,  _
                    ByVal memoContent As String,  _
                    ByVal RequestApproval As String,  _
                    ByVal memoStatus As String,  _
                    ByVal MemoStamp As Date,  _
                    ByVal MemoDate As Date,  _
                    ByVal Amount As Decimal,  _
                    ByVal employeetitle As String,  _
                    ByVal EmployeeMiddleName As String,  _
                    ByVal employeename As String,  _
                    ByVal employeeLastName As String,  _
                    ByVal deptname As String,  _
                    ByVal Subject As String,  _
                    ByVal employeenameApp As String,  _
                    ByVal employeeLastNameApp As String,  _
                    ByVal employeepositionApp As String,  _
                    ByVal employeenameAuth As String,  _
                    ByVal DateApproved As Date,  _
                    ByVal DateAuthorized As Date,  _
                    ByVal employeeLastNameAuth As String,  _
                    ByVal employeepositionAuth As String,  _
                    ByVal bankname As String,  _
                    ByVal accountNo As String,  _
                    ByVal Payee As String,  _
                    ByVal ChequeNo As String,  _
                    ByVal CashRequest As String,  _
                    ByVal CurrencySymbol As String,  _
                    ByVal Signature() As Byte) As dtMemoRow
            Dim rowdtMemoRow As dtMemoRow = CType(Me.NewRow,dtMemoRow)
            Dim columnValuesArray() As Object = New Object() {memoID, DateTo, Datefrom, Vendorname, clientname, projecttitle, MemoText1, MemoText, MemoType, memoContent, RequestApproval, memoStatus, MemoStamp, MemoDate, Amount, employeetitle, EmployeeMiddleName, employeename, employeeLastName, deptname, Subject, employeenameApp, employeeLastNameApp, employeepositionApp, employeenameAuth, DateApproved, DateAuthorized, employeeLastNameAuth, employeepositionAuth, bankname, accountNo, Payee, ChequeNo, CashRequest, CurrencySymbol, Signature}
            rowdtMemoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtMemoRow)
            Return rowdtMemoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtMemoDataTable = CType(MyBase.Clone,dtMemoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtMemoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnmemoID = MyBase.Columns("memoID")
            Me.columnDateTo = MyBase.Columns("DateTo")
            Me.columnDatefrom = MyBase.Columns("Datefrom")
            Me.columnVendorname = MyBase.Columns("Vendorname")
            Me.columnclientname = MyBase.Columns("clientname")
            Me.columnprojecttitle = MyBase.Columns("projecttitle")
            Me.columnMemoText1 = MyBase.Columns("MemoText1")
            Me.columnMemoText = MyBase.Columns("MemoText")
            Me.columnMemoType = MyBase.Columns("MemoType")
            Me.columnmemoContent = MyBase.Columns("memoContent")
            Me.columnRequestApproval = MyBase.Columns("RequestApproval")
            Me.columnmemoStatus = MyBase.Columns("memoStatus")
            Me.columnMemoStamp = MyBase.Columns("MemoStamp")
            Me.columnMemoDate = MyBase.Columns("MemoDate")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnemployeetitle = MyBase.Columns("employeetitle")
            Me.columnEmployeeMiddleName = MyBase.Columns("EmployeeMiddleName")
            Me.columnemployeename = MyBase.Columns("employeename")
            Me.columnemployeeLastName = MyBase.Columns("employeeLastName")
            Me.columndeptname = MyBase.Columns("deptname")
            Me.columnSubject = MyBase.Columns("Subject")
            Me.columnemployeenameApp = MyBase.Columns("employeenameApp")
            Me.columnemployeeLastNameApp = MyBase.Columns("employeeLastNameApp")
            Me.columnemployeepositionApp = MyBase.Columns("employeepositionApp")
            Me.columnemployeenameAuth = MyBase.Columns("employeenameAuth")
            Me.columnDateApproved = MyBase.Columns("DateApproved")
            Me.columnDateAuthorized = MyBase.Columns("DateAuthorized")
            Me.columnemployeeLastNameAuth = MyBase.Columns("employeeLastNameAuth")
            Me.columnemployeepositionAuth = MyBase.Columns("employeepositionAuth")
            Me.columnbankname = MyBase.Columns("bankname")
            Me.columnaccountNo = MyBase.Columns("accountNo")
            Me.columnPayee = MyBase.Columns("Payee")
            Me.columnChequeNo = MyBase.Columns("ChequeNo")
            Me.columnCashRequest = MyBase.Columns("CashRequest")
            Me.columnCurrencySymbol = MyBase.Columns("CurrencySymbol")
            Me.columnSignature = MyBase.Columns("Signature")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnmemoID = New Global.System.Data.DataColumn("memoID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmemoID)
            Me.columnDateTo = New Global.System.Data.DataColumn("DateTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTo)
            Me.columnDatefrom = New Global.System.Data.DataColumn("Datefrom", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatefrom)
            Me.columnVendorname = New Global.System.Data.DataColumn("Vendorname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendorname)
            Me.columnclientname = New Global.System.Data.DataColumn("clientname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclientname)
            Me.columnprojecttitle = New Global.System.Data.DataColumn("projecttitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprojecttitle)
            Me.columnMemoText1 = New Global.System.Data.DataColumn("MemoText1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemoText1)
            Me.columnMemoText = New Global.System.Data.DataColumn("MemoText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemoText)
            Me.columnMemoType = New Global.System.Data.DataColumn("MemoType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemoType)
            Me.columnmemoContent = New Global.System.Data.DataColumn("memoContent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmemoContent)
            Me.columnRequestApproval = New Global.System.Data.DataColumn("RequestApproval", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestApproval)
            Me.columnmemoStatus = New Global.System.Data.DataColumn("memoStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmemoStatus)
            Me.columnMemoStamp = New Global.System.Data.DataColumn("MemoStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemoStamp)
            Me.columnMemoDate = New Global.System.Data.DataColumn("MemoDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemoDate)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnemployeetitle = New Global.System.Data.DataColumn("employeetitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemployeetitle)
            Me.columnEmployeeMiddleName = New Global.System.Data.DataColumn("EmployeeMiddleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeMiddleName)
            Me.columnemployeename = New Global.System.Data.DataColumn("employeename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemployeename)
            Me.columnemployeeLastName = New Global.System.Data.DataColumn("employeeLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemployeeLastName)
            Me.columndeptname = New Global.System.Data.DataColumn("deptname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeptname)
            Me.columnSubject = New Global.System.Data.DataColumn("Subject", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubject)
            Me.columnemployeenameApp = New Global.System.Data.DataColumn("employeenameApp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemployeenameApp)
            Me.columnemployeeLastNameApp = New Global.System.Data.DataColumn("employeeLastNameApp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemployeeLastNameApp)
            Me.columnemployeepositionApp = New Global.System.Data.DataColumn("employeepositionApp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemployeepositionApp)
            Me.columnemployeenameAuth = New Global.System.Data.DataColumn("employeenameAuth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemployeenameAuth)
            Me.columnDateApproved = New Global.System.Data.DataColumn("DateApproved", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateApproved)
            Me.columnDateAuthorized = New Global.System.Data.DataColumn("DateAuthorized", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateAuthorized)
            Me.columnemployeeLastNameAuth = New Global.System.Data.DataColumn("employeeLastNameAuth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemployeeLastNameAuth)
            Me.columnemployeepositionAuth = New Global.System.Data.DataColumn("employeepositionAuth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemployeepositionAuth)
            Me.columnbankname = New Global.System.Data.DataColumn("bankname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbankname)
            Me.columnaccountNo = New Global.System.Data.DataColumn("accountNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccountNo)
            Me.columnPayee = New Global.System.Data.DataColumn("Payee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayee)
            Me.columnChequeNo = New Global.System.Data.DataColumn("ChequeNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChequeNo)
            Me.columnCashRequest = New Global.System.Data.DataColumn("CashRequest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashRequest)
            Me.columnCurrencySymbol = New Global.System.Data.DataColumn("CurrencySymbol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencySymbol)
            Me.columnSignature = New Global.System.Data.DataColumn("Signature", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSignature)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewdtMemoRow() As dtMemoRow
            Return CType(Me.NewRow,dtMemoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtMemoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtMemoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtMemoRowChangedEvent) Is Nothing) Then
                RaiseEvent dtMemoRowChanged(Me, New dtMemoRowChangeEvent(CType(e.Row,dtMemoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtMemoRowChangingEvent) Is Nothing) Then
                RaiseEvent dtMemoRowChanging(Me, New dtMemoRowChangeEvent(CType(e.Row,dtMemoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtMemoRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtMemoRowDeleted(Me, New dtMemoRowChangeEvent(CType(e.Row,dtMemoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtMemoRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtMemoRowDeleting(Me, New dtMemoRowChangeEvent(CType(e.Row,dtMemoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovedtMemoRow(ByVal row As dtMemoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ProjectReport = New ProjectReport()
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
            attribute2.FixedValue = "dtMemoDataTable"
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
    Partial Public Class dtMemoDeptRecipientsDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtMemoDeptRecipientsRow)
        
        Private columndeptname As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtMemoDeptRecipients"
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
        Public ReadOnly Property deptnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeptname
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtMemoDeptRecipientsRow
            Get
                Return CType(Me.Rows(index),dtMemoDeptRecipientsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtMemoDeptRecipientsRowChanging As dtMemoDeptRecipientsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtMemoDeptRecipientsRowChanged As dtMemoDeptRecipientsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtMemoDeptRecipientsRowDeleting As dtMemoDeptRecipientsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtMemoDeptRecipientsRowDeleted As dtMemoDeptRecipientsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AdddtMemoDeptRecipientsRow(ByVal row As dtMemoDeptRecipientsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AdddtMemoDeptRecipientsRow(ByVal deptname As String) As dtMemoDeptRecipientsRow
            Dim rowdtMemoDeptRecipientsRow As dtMemoDeptRecipientsRow = CType(Me.NewRow,dtMemoDeptRecipientsRow)
            Dim columnValuesArray() As Object = New Object() {deptname}
            rowdtMemoDeptRecipientsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtMemoDeptRecipientsRow)
            Return rowdtMemoDeptRecipientsRow
        End Function
        
    End Class
    
End Class
