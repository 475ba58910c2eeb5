' Holds typed in-memory tables for a bank details list and a staff allowance list, built on the
' ADO.NET DataSet and DataTable classes. In the bank details table, InitClass creates five string
' columns and InitVars caches them in fields. Clones and deserialized copies need InitVars again
' so those fields point at their own column objects. NewRow goes through NewRowFromBuilder to
' produce typed rows, and the base change and delete notifications are re-raised as typed events
' when handlers are attached. GetTypedTableSchema supplies the XML schema type for serialization
' and adds the dataset schema to the caller's schema set unless its byte comparison finds it
' already there.
Partial Public Class dsPayRollStuff
    Inherits DataSet

    Partial Public Class dtBankDetailsDataTable
        Inherits TypedTableBase(Of dtBankDetailsRow)

        ''' <summary>
        ''' Appends a row that already exists. DataRowCollection.Add rejects a row that belongs to
        ''' another table, so the row should come from NewdtBankDetailsRow on this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Sub AdddtBankDetailsRow(ByVal row As dtBankDetailsRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and appends a row in one step. ItemArray assigns values by position, so the
        ''' argument order must match the column order created in InitClass. For example, passing
        ''' ("A", "B", "C", "D", "E") stores "D" in Branch and "E" in accountNo. Reordering the
        ''' Columns.Add calls would silently shift every value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overloads Function AdddtBankDetailsRow(ByVal bankname As String, ByVal BankCountry As String, ByVal BusinessName As String, ByVal Branch As String, ByVal accountNo As String) As dtBankDetailsRow
            ' NewRow routes through NewRowFromBuilder, which is why this cast to the typed row
            ' succeeds.
            Dim rowdtBankDetailsRow As dtBankDetailsRow = CType(Me.NewRow, dtBankDetailsRow)
            Dim columnValuesArray() As Object = New Object() {bankname, BankCountry, BusinessName, Branch, accountNo}
            rowdtBankDetailsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtBankDetailsRow)
            Return rowdtBankDetailsRow
        End Function

        ''' <summary>
        ''' The base Clone copies the schema into a new instance obtained from CreateInstance.
        ''' InitVars then points the column fields at the clone's own DataColumn objects rather than
        ''' leaving them unset or tied to the source table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Overrides Function Clone() As DataTable
            Dim cln As dtBankDetailsDataTable = CType(MyBase.Clone, dtBankDetailsDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The base Clone and Copy use this to obtain an empty table of the derived type. Returning
        ''' a plain DataTable here would make the cast in Clone fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function CreateInstance() As DataTable
            Return New dtBankDetailsDataTable()
        End Function

        ''' <summary>
        ''' Looks columns up by name in the current Columns collection. The DataColumnCollection
        ''' string indexer returns Nothing for an unknown name, so any spelling change in InitClass
        ''' must be mirrored here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub InitVars()
            Me.columnbankname = MyBase.Columns("bankname")
            Me.columnBankCountry = MyBase.Columns("BankCountry")
            Me.columnBusinessName = MyBase.Columns("BusinessName")
            Me.columnBranch = MyBase.Columns("Branch")
            Me.columnaccountNo = MyBase.Columns("accountNo")
        End Sub

        ''' <summary>
        ''' Creates each column as a String mapped to an XML element. The order of the Add calls
        ''' fixes the column order that ItemArray relies on in AdddtBankDetailsRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Private Sub InitClass()
            Me.columnbankname = New DataColumn("bankname", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbankname)
            Me.columnBankCountry = New DataColumn("BankCountry", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankCountry)
            Me.columnBusinessName = New DataColumn("BusinessName", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessName)
            Me.columnBranch = New DataColumn("Branch", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranch)
            Me.columnaccountNo = New DataColumn("accountNo", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccountNo)
        End Sub

        ''' <summary>
        ''' The returned row is detached and is not part of Rows until it is passed to
        ''' AdddtBankDetailsRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Function NewdtBankDetailsRow() As dtBankDetailsRow
            Return CType(Me.NewRow, dtBankDetailsRow)
        End Function

        ''' <summary>
        ''' The DataTable machinery calls this whenever it materializes a row, so every row in this
        ''' table is a dtBankDetailsRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New dtBankDetailsRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base table, keeping its internal row handling
        ''' consistent with NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtBankDetailsRow)
        End Function

        ''' <summary>
        ''' The base handler runs first. The typed event is then raised with the same row and
        ''' action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The hidden event field is Nothing when no handler is attached, so this check skips
            ' building the typed event arguments when nobody listens.
            If (Not (Me.dtBankDetailsRowChangedEvent) Is Nothing) Then
                RaiseEvent dtBankDetailsRowChanged(Me, New dtBankDetailsRowChangeEvent(CType(e.Row, dtBankDetailsRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised before the change is applied, so handlers see the row before it is committed. An
        ''' exception thrown by a handler propagates out of the operation that triggered it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.dtBankDetailsRowChangingEvent) Is Nothing) Then
                RaiseEvent dtBankDetailsRowChanging(Me, New dtBankDetailsRowChangeEvent(CType(e.Row, dtBankDetailsRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised after deletion, when the row is in the Deleted state. Reading its current values
        ''' from a handler throws DeletedRowInaccessibleException, so handlers needing the data
        ''' should use the Original version or the Deleting event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.dtBankDetailsRowDeletedEvent) Is Nothing) Then
                RaiseEvent dtBankDetailsRowDeleted(Me, New dtBankDetailsRowChangeEvent(CType(e.Row, dtBankDetailsRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Raised while the row is still readable, before it is marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.dtBankDetailsRowDeletingEvent) Is Nothing) Then
                RaiseEvent dtBankDetailsRowDeleting(Me, New dtBankDetailsRowChangeEvent(CType(e.Row, dtBankDetailsRow), e.Action))
            End If
        End Sub

        ''' <summary>
        ''' Rows.Remove detaches the row immediately instead of marking it Deleted, so no pending
        ''' deletion remains for a later save, unlike row.Delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub RemovedtBankDetailsRow(ByVal row As dtBankDetailsRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Describes the table to XML serialization as a complex type. The type has a lax wildcard
        ''' for inline XML Schema elements, one required diffgram element, and fixed attributes
        ''' carrying the dataset namespace and this table's type name. It also ensures the dataset
        ''' schema is present in xs, which the caller owns and which this method may modify.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' The dataset instance is used only to read its Namespace and its serializable schema.
            Dim ds As dsPayRollStuff = New dsPayRollStuff()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue allows any number of schema elements,
            ' including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram element.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "dtBankDetailsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The schema set may already hold schemas for this target namespace. Each one is
            ' serialized and compared byte by byte with the dataset schema to avoid adding a
            ' duplicate.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1 and reused for every comparison.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each write stops bytes from a previous, longer
                        ' schema from lingering.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas with different lengths cannot match, so the byte loop only runs
                        ' when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are at their end after writing, so they are rewound
                            ' before reading.
                            s1.Position = 0
                            s2.Position = 0

                            ' Reads one byte from each stream per pass and stops at the end of s1
                            ' or when a pair of bytes differs.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end of s1 is taken as a match. Returning here skips
                            ' xs.Add, so the schema set does not gain a second copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' The Finally block runs on the early Return as well, so both streams are
                    ' closed on every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no existing schema matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>
    Partial Public Class dtAllowanceStaffListDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtAllowanceStaffListRow)

        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass so the column setup is applied as one
        ''' initialization. TableName is set before that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Sub New()
            MyBase.New()
            Me.TableName = "dtAllowanceStaffList"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies table-level settings, not columns or rows, from an existing table. CaseSensitive,
        ''' Locale and Namespace are copied only when they differ from the owning DataSet, so values
        ''' inherited from the dataset stay inherited. The table must belong to a DataSet, because
        ''' table.DataSet is dereferenced without a check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two culture objects with the same
            ' name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally because they do not inherit
            ' from the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The base constructor restores the schema from the serialized data. InitVars then rebinds
        ''' the column fields to the restored columns, so the accessors below do not return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' The column accessors return the cached fields. They stay Nothing until InitClass or
        ''' InitVars has run on this instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property BankCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankCode
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property AllowanceamountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllowanceamount
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property empbanknameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnempbankname
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property BranchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBranch
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property accountnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaccountno
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property DataColumn6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataColumn6
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public ReadOnly Property DataColumn7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataColumn7
            End Get
        End Property

        ''' <summary>
        ''' Mirrors Rows.Count. Browsable(False) hides it from property grids in designers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), Global.System.ComponentModel.Browsable(False)>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is zero-based and passed straight to Rows, which throws
        ''' IndexOutOfRangeException when it is outside 0 to Count - 1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtAllowanceStaffListRow
            Get
                Return CType(Me.Rows(index), dtAllowanceStaffListRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterparts of the base row events. Their handlers receive the row as
        ''' dtAllowanceStaffListRow without casting.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event dtAllowanceStaffListRowChanging As dtAllowanceStaffListRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event dtAllowanceStaffListRowChanged As dtAllowanceStaffListRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>
        Public Event dtAllowanceStaffListRowDeleting As dtAllowanceStaffListRowChangeEventHandler

    End Class

End Class
