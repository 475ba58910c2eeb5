Option Strict Off
Option Explicit On

Partial Public Class dsPayRollStuff
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtAllProcessedSalariesDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtAllProcessedSalariesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AdddtAllProcessedSalariesRow(ByVal row As dtAllProcessedSalariesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AdddtAllProcessedSalariesRow( _
                    ByVal employeename As String,  _
                    ByVal balance As Decimal,  _
                    ByVal loans As Decimal,  _
                    ByVal takehome As Decimal,  _
                    ByVal taxableincome As Decimal,  _
                    ByVal ssf_deduction As Decimal,  _
                    ByVal incometax As Decimal,  _
                    ByVal basicsalary As Decimal,  _
                    ByVal employeetitle As String,  _
                    ByVal deptname As String,  _
                    ByVal empbankname As String,  _
                    ByVal branchname As String,  _
                    ByVal TotalAllowance As Decimal,  _
                    ByVal grosspay As Decimal,  _
                    ByVal SalaryDate As Date,  _
                    ByVal NetPay As Decimal,  _
                    ByVal AllowanceName As String,  _
                    ByVal allowanceamount As Decimal,  _
                    ByVal LocationName As String,  _
                    ByVal DeductionName As String,  _
                    ByVal AmountDeducted As Decimal,  _
                    ByVal ssfno As String,  _
                    ByVal accountno As String,  _
                    ByVal bankpay As String,  _
                    ByVal _totalallowance As Decimal,  _
                    ByVal totaldeductions As Decimal,  _
                    ByVal contributionid As String,  _
                    ByVal allowanceid As String,  _
                    ByVal employeeLastName As String,  _
                    ByVal employeeMiddleName As String,  _
                    ByVal TIN As String,  _
                    ByVal SalaryAdvance As Decimal,  _
                    ByVal DaysAbsent As Integer,  _
                    ByVal SSEmployer As Decimal,  _
                    ByVal SSEmployee As Decimal,  _
                    ByVal TierNo As String,  _
                    ByVal StaffNo As String) As dtAllProcessedSalariesRow
            Dim rowdtAllProcessedSalariesRow As dtAllProcessedSalariesRow = CType(Me.NewRow,dtAllProcessedSalariesRow)
            Dim columnValuesArray() As Object = New Object() {employeename, balance, loans, takehome, taxableincome, ssf_deduction, incometax, basicsalary, employeetitle, deptname, empbankname, branchname, TotalAllowance, grosspay, SalaryDate, NetPay, AllowanceName, allowanceamount, LocationName, DeductionName, AmountDeducted, ssfno, accountno, bankpay, _totalallowance, totaldeductions, contributionid, allowanceid, employeeLastName, employeeMiddleName, TIN, SalaryAdvance, DaysAbsent, SSEmployer, SSEmployee, TierNo, StaffNo}
            rowdtAllProcessedSalariesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtAllProcessedSalariesRow)
            Return rowdtAllProcessedSalariesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtAllProcessedSalariesDataTable = CType(MyBase.Clone,dtAllProcessedSalariesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtAllProcessedSalariesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnemployeename = MyBase.Columns("employeename")
            Me.columnbalance = MyBase.Columns("balance")
            Me.columnloans = MyBase.Columns("loans")
            Me.columntakehome = MyBase.Columns("takehome")
            Me.columntaxableincome = MyBase.Columns("taxableincome")
            Me.columnssf_deduction = MyBase.Columns("ssf_deduction")
            Me.columnincometax = MyBase.Columns("incometax")
            Me.columnbasicsalary = MyBase.Columns("basicsalary")
            Me.columnemployeetitle = MyBase.Columns("employeetitle")
            Me.columndeptname = MyBase.Columns("deptname")
            Me.columnempbankname = MyBase.Columns("empbankname")
            Me.columnbranchname = MyBase.Columns("branchname")
            Me.columnTotalAllowance = MyBase.Columns("TotalAllowance")
            Me.columngrosspay = MyBase.Columns("grosspay")
            Me.columnSalaryDate = MyBase.Columns("SalaryDate")
            Me.columnNetPay = MyBase.Columns("NetPay")
            Me.columnAllowanceName = MyBase.Columns("AllowanceName")
            Me.columnallowanceamount = MyBase.Columns("allowanceamount")
            Me.columnLocationName = MyBase.Columns("LocationName")
            Me.columnDeductionName = MyBase.Columns("DeductionName")
            Me.columnAmountDeducted = MyBase.Columns("AmountDeducted")
            Me.columnssfno = MyBase.Columns("ssfno")
            Me.columnaccountno = MyBase.Columns("accountno")
            Me.columnbankpay = MyBase.Columns("bankpay")
            Me._columntotalallowance = MyBase.Columns("totalallowance")
            Me.columntotaldeductions = MyBase.Columns("totaldeductions")
            Me.columncontributionid = MyBase.Columns("contributionid")
            Me.columnallowanceid = MyBase.Columns("allowanceid")
            Me.columnemployeeLastName = MyBase.Columns("employeeLastName")
            Me.columnemployeeMiddleName = MyBase.Columns("employeeMiddleName")
            Me.columnTIN = MyBase.Columns("TIN")
            Me.columnSalaryAdvance = MyBase.Columns("SalaryAdvance")
            Me.columnDaysAbsent = MyBase.Columns("DaysAbsent")
            Me.columnSSEmployer = MyBase.Columns("SSEmployer")
            Me.columnSSEmployee = MyBase.Columns("SSEmployee")
            Me.columnTierNo = MyBase.Columns("TierNo")
            Me.columnStaffNo = MyBase.Columns("StaffNo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnemployeename = New Global.System.Data.DataColumn("employeename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemployeename)
            Me.columnbalance = New Global.System.Data.DataColumn("balance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbalance)
            Me.columnloans = New Global.System.Data.DataColumn("loans", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnloans)
            Me.columntakehome = New Global.System.Data.DataColumn("takehome", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntakehome)
            Me.columntaxableincome = New Global.System.Data.DataColumn("taxableincome", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaxableincome)
            Me.columnssf_deduction = New Global.System.Data.DataColumn("ssf_deduction", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnssf_deduction)
            Me.columnincometax = New Global.System.Data.DataColumn("incometax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincometax)
            Me.columnbasicsalary = New Global.System.Data.DataColumn("basicsalary", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbasicsalary)
            Me.columnemployeetitle = New Global.System.Data.DataColumn("employeetitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemployeetitle)
            Me.columndeptname = New Global.System.Data.DataColumn("deptname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeptname)
            Me.columnempbankname = New Global.System.Data.DataColumn("empbankname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnempbankname)
            Me.columnbranchname = New Global.System.Data.DataColumn("branchname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbranchname)
            Me.columnTotalAllowance = New Global.System.Data.DataColumn("TotalAllowance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalAllowance)
            Me.columngrosspay = New Global.System.Data.DataColumn("grosspay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngrosspay)
            Me.columnSalaryDate = New Global.System.Data.DataColumn("SalaryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalaryDate)
            Me.columnNetPay = New Global.System.Data.DataColumn("NetPay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetPay)
            Me.columnAllowanceName = New Global.System.Data.DataColumn("AllowanceName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllowanceName)
            Me.columnallowanceamount = New Global.System.Data.DataColumn("allowanceamount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnallowanceamount)
            Me.columnLocationName = New Global.System.Data.DataColumn("LocationName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationName)
            Me.columnDeductionName = New Global.System.Data.DataColumn("DeductionName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeductionName)
            Me.columnAmountDeducted = New Global.System.Data.DataColumn("AmountDeducted", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountDeducted)
            Me.columnssfno = New Global.System.Data.DataColumn("ssfno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnssfno)
            Me.columnaccountno = New Global.System.Data.DataColumn("accountno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccountno)
            Me.columnbankpay = New Global.System.Data.DataColumn("bankpay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbankpay)
            Me._columntotalallowance = New Global.System.Data.DataColumn("totalallowance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me._columntotalallowance.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_totalallowance")
            Me._columntotalallowance.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_totalallowanceColumn")
            Me._columntotalallowance.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columntotalallowance")
            Me._columntotalallowance.ExtendedProperties.Add("Generator_UserColumnName", "totalallowance")
            MyBase.Columns.Add(Me._columntotalallowance)
            Me.columntotaldeductions = New Global.System.Data.DataColumn("totaldeductions", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotaldeductions)
            Me.columncontributionid = New Global.System.Data.DataColumn("contributionid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontributionid)
            Me.columnallowanceid = New Global.System.Data.DataColumn("allowanceid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnallowanceid)
            Me.columnemployeeLastName = New Global.System.Data.DataColumn("employeeLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemployeeLastName)
            Me.columnemployeeMiddleName = New Global.System.Data.DataColumn("employeeMiddleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemployeeMiddleName)
            Me.columnTIN = New Global.System.Data.DataColumn("TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIN)
            Me.columnSalaryAdvance = New Global.System.Data.DataColumn("SalaryAdvance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalaryAdvance)
            Me.columnDaysAbsent = New Global.System.Data.DataColumn("DaysAbsent", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaysAbsent)
            Me.columnSSEmployer = New Global.System.Data.DataColumn("SSEmployer", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSEmployer)
            Me.columnSSEmployee = New Global.System.Data.DataColumn("SSEmployee", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSEmployee)
            Me.columnTierNo = New Global.System.Data.DataColumn("TierNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTierNo)
            Me.columnStaffNo = New Global.System.Data.DataColumn("StaffNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStaffNo)
            Me.columnTotalAllowance.Caption = "allowanceamount"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewdtAllProcessedSalariesRow() As dtAllProcessedSalariesRow
            Return CType(Me.NewRow,dtAllProcessedSalariesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtAllProcessedSalariesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtAllProcessedSalariesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtAllProcessedSalariesRowChangedEvent) Is Nothing) Then
                RaiseEvent dtAllProcessedSalariesRowChanged(Me, New dtAllProcessedSalariesRowChangeEvent(CType(e.Row,dtAllProcessedSalariesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtAllProcessedSalariesRowChangingEvent) Is Nothing) Then
                RaiseEvent dtAllProcessedSalariesRowChanging(Me, New dtAllProcessedSalariesRowChangeEvent(CType(e.Row,dtAllProcessedSalariesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtAllProcessedSalariesRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtAllProcessedSalariesRowDeleted(Me, New dtAllProcessedSalariesRowChangeEvent(CType(e.Row,dtAllProcessedSalariesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtAllProcessedSalariesRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtAllProcessedSalariesRowDeleting(Me, New dtAllProcessedSalariesRowChangeEvent(CType(e.Row,dtAllProcessedSalariesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovedtAllProcessedSalariesRow(ByVal row As dtAllProcessedSalariesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsPayRollStuff = New dsPayRollStuff()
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
            attribute2.FixedValue = "dtAllProcessedSalariesDataTable"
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
    Partial Public Class dtWatermarkDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtWatermarkRow)
        
        Private columnwatermark As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtWatermark"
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
        Public ReadOnly Property watermarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwatermark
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As dtWatermarkRow
            Get
                Return CType(Me.Rows(index),dtWatermarkRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtWatermarkRowChanging As dtWatermarkRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtWatermarkRowChanged As dtWatermarkRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtWatermarkRowDeleting As dtWatermarkRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtWatermarkRowDeleted As dtWatermarkRowChangeEventHandler
        
    End Class
    
End Class
