' Defines a typed report DataSet with two tables whose rows hold a sale amount, a text key (car
' number or client name), an expense date, an expense amount and a profit. A table's constructor
' runs InitClass to create its columns, while Clone and deserialization run InitVars to rebind the
' column fields to columns that already exist, so both paths leave the typed column properties
' usable. Row changes start in the base DataTable, pass through the On* overrides and come out as
' typed events carrying a typed row. GetTypedTableSchema builds an XML schema type for a table and
' adds the whole DataSet schema to the caller's schema set unless a byte-identical copy is already
' there.
Option Strict Off
Option Explicit On
Partial Public Class dsReports
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtVehicleProfitDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtVehicleProfitRow)
        
        ''' <summary>
        ''' The four typed events are raised only from the matching On* overrides further down; the
        ''' Changing and Deleting events fire before the base table applies the change, and the
        ''' Changed and Deleted events fire after it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtVehicleProfitRowChanging As dtVehicleProfitRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtVehicleProfitRowChanged As dtVehicleProfitRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtVehicleProfitRowDeleting As dtVehicleProfitRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtVehicleProfitRowDeleted As dtVehicleProfitRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewdtVehicleProfitRow on this same table; DataRowCollection.Add
        ''' throws if the row already belongs to another table or is already in this one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AdddtVehicleProfitRow(ByVal row As dtVehicleProfitRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AdddtVehicleProfitRow(ByVal saleamount As Decimal, ByVal carnumber As String, ByVal expensedate As Date, ByVal expenseamount As Decimal, ByVal profit As Decimal) As dtVehicleProfitRow
            ' NewRow goes through NewRowFromBuilder, so the returned row is always a
            ' dtVehicleProfitRow and this cast cannot fail.
            Dim rowdtVehicleProfitRow As dtVehicleProfitRow = CType(Me.NewRow,dtVehicleProfitRow)
            ' Values are matched to columns by position, in the order InitClass created them.
            ' saleamount, expenseamount and profit are all Decimal, so swapping two of them still
            ' compiles but silently stores the values in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {saleamount, carnumber, expensedate, expenseamount, profit}
            ' ItemArray copies the values into the detached row; the Rows.Add that follows is what
            ' attaches it and fires the Changing and Changed events with the Add action.
            rowdtVehicleProfitRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtVehicleProfitRow)
            Return rowdtVehicleProfitRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a fresh instance from CreateInstance, but that
            ' instance's column fields are still empty. InitVars looks them up again by name;
            ' without it the typed column properties on the clone would return Nothing.
            Dim cln As dtVehicleProfitDataTable = CType(MyBase.Clone,dtVehicleProfitDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Base operations such as Clone and Copy call this, so the copies they produce are
            ' typed tables rather than plain DataTables.
            Return New dtVehicleProfitDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' The lookup is by column name; if a column with that name is absent, the string
            ' indexer returns Nothing and the matching field stays Nothing without raising an
            ' error.
            Me.columnsaleamount = MyBase.Columns("saleamount")
            Me.columncarnumber = MyBase.Columns("carnumber")
            Me.columnexpensedate = MyBase.Columns("expensedate")
            Me.columnexpenseamount = MyBase.Columns("expenseamount")
            Me.columnprofit = MyBase.Columns("profit")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Every column is created with no expression and maps to an XML element. The order of
            ' these Add calls fixes the positions that the ItemArray in the add-row overload
            ' relies on.
            Me.columnsaleamount = New Global.System.Data.DataColumn("saleamount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsaleamount)
            Me.columncarnumber = New Global.System.Data.DataColumn("carnumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncarnumber)
            Me.columnexpensedate = New Global.System.Data.DataColumn("expensedate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexpensedate)
            Me.columnexpenseamount = New Global.System.Data.DataColumn("expenseamount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnexpenseamount)
            Me.columnprofit = New Global.System.Data.DataColumn("profit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprofit)
            Me.columnsaleamount.Caption = "clientname"
            Me.columnexpensedate.Caption = "saledate"
            Me.columnexpenseamount.Caption = "saleamount"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewdtVehicleProfitRow() As dtVehicleProfitRow
            ' The new row is detached and has no values yet; it only becomes part of the table
            ' once it is passed to AdddtVehicleProfitRow.
            Return CType(Me.NewRow,dtVehicleProfitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base NewRow calls this factory, which is why every row in this table, including
            ' rows created during load or merge, is a dtVehicleProfitRow.
            Return New dtVehicleProfitRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base typed-table machinery which row class to expect when it creates or
            ' enumerates rows.
            Return GetType(dtVehicleProfitRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so untyped RowChanged subscribers see the change before
            ' typed ones. Checking the event's backing field skips building the typed event
            ' arguments when nobody has subscribed.
            MyBase.OnRowChanged(e)
            If (Not (Me.dtVehicleProfitRowChangedEvent) Is Nothing) Then
                ' e.Action is passed through unchanged, so handlers can tell an Add from a Change,
                ' Delete or Commit.
                RaiseEvent dtVehicleProfitRowChanged(Me, New dtVehicleProfitRowChangeEvent(CType(e.Row,dtVehicleProfitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same pattern as OnRowChanged, but it runs before the change is applied; an exception
            ' thrown by a handler stops the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.dtVehicleProfitRowChangingEvent) Is Nothing) Then
                RaiseEvent dtVehicleProfitRowChanging(Me, New dtVehicleProfitRowChangeEvent(CType(e.Row,dtVehicleProfitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtVehicleProfitRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtVehicleProfitRowDeleted(Me, New dtVehicleProfitRowChangeEvent(CType(e.Row,dtVehicleProfitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtVehicleProfitRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtVehicleProfitRowDeleting(Me, New dtVehicleProfitRowChangeEvent(CType(e.Row,dtVehicleProfitRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovedtVehicleProfitRow(ByVal row As dtVehicleProfitRow)
            ' DataRowCollection.Remove deletes the row and then accepts that change, so the row
            ' disappears at once instead of being left in the Deleted state for a later save. It
            ' still fires the Deleting and Deleted events.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The returned complex type is a sequence of any number of elements from the XML
            ' Schema namespace followed by exactly one element from the DataSet diffgram
            ' namespace, plus fixed attributes naming the DataSet namespace and this table's type
            ' name.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsReports = New dsReports()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' A MaxOccurs of Decimal.MaxValue is how XmlSchemaParticle represents "unbounded".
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
            attribute2.FixedValue = "dtVehicleProfitDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The full DataSet schema has to be in the set so the type built above can be
            ' resolved. The code below makes sure an identical schema is not added twice.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Each schema already registered under the same target namespace is serialized and
            ' compared with this one byte by byte. For example, if both are 1200 bytes long and
            ' the first difference is at byte 37, the loop stops with Position at 37, which is not
            ' 1200, so the next candidate is tried. Only a full match returns early.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is emptied before each write; s1
                        ' keeps the one serialization of this DataSet's schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different serialized length cannot be identical, so the byte
                        ' loop is skipped for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty on purpose: the condition itself reads one
                            ' byte from each stream and stops at the first mismatch or at the end
                            ' of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Finally runs even when Return type exits from inside the loop, so both
                    ' streams are closed on every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when the namespace is not in the set or no candidate matched byte
            ' for byte. In the second case a second schema with the same target namespace is
            ' added.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class dtTransportCustomerProfitDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtTransportCustomerProfitRow)
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass, so the columns are built in one initialization
        ''' pass before the table is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtTransportCustomerProfit"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings, never columns or rows. Case sensitivity, locale and
        ''' namespace are copied only when they differ from the owning DataSet, so values that are
        ''' inherited stay inherited. table.DataSet must not be Nothing, because it is dereferenced
        ''' without a check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names rather than as objects.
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
            ' The base constructor restores the columns from the serialized data; InitVars then
            ' points the typed column fields at them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column properties just return the fields set by InitClass or InitVars; they are
        ''' Nothing if neither has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property saleamountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsaleamount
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
        Public ReadOnly Property expensedateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexpensedate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property expenseamountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnexpenseamount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property profitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprofit
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides Count in the designer's property grid; the value is simply the
        ''' row count.
        ''' </summary>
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtTransportCustomerProfitRow
            Get
                ' Rows(index) throws IndexOutOfRangeException for an index outside 0 to Count-1.
                ' The cast holds because every row is created through the typed row factory.
                Return CType(Me.Rows(index),dtTransportCustomerProfitRow)
            End Get
        End Property
        
        ''' <summary>
        ''' As in the vehicle table, these four events are raised from the table's On* overrides
        ''' with a typed row.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtTransportCustomerProfitRowChanging As dtTransportCustomerProfitRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtTransportCustomerProfitRowChanged As dtTransportCustomerProfitRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtTransportCustomerProfitRowDeleting As dtTransportCustomerProfitRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtTransportCustomerProfitRowDeleted As dtTransportCustomerProfitRowChangeEventHandler
        
        ''' <summary>
        ''' Same rule as the vehicle table: the row must be a detached row created by this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AdddtTransportCustomerProfitRow(ByVal row As dtTransportCustomerProfitRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AdddtTransportCustomerProfitRow(ByVal saleamount As Decimal, ByVal clientname As String, ByVal expensedate As Date, ByVal expenseamount As Decimal, ByVal profit As Decimal) As dtTransportCustomerProfitRow
            ' Values are again matched by position, so saleamount, clientname, expensedate,
            ' expenseamount and profit must match this table's column order. The three Decimal
            ' arguments can be swapped without any compiler error.
            Dim rowdtTransportCustomerProfitRow As dtTransportCustomerProfitRow = CType(Me.NewRow,dtTransportCustomerProfitRow)
            Dim columnValuesArray() As Object = New Object() {saleamount, clientname, expensedate, expenseamount, profit}
            rowdtTransportCustomerProfitRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtTransportCustomerProfitRow)
            Return rowdtTransportCustomerProfitRow
        End Function
        
    End Class
    
End Class
