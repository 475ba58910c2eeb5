' Typed row access for three tables of the dsNorrarix data set: driver allowance rows, shipped
' summary rows and driver allowance request rows. Each row class reaches its cells through a
' reference to its owning typed table, whose DataColumn objects index the underlying DataRow.
' Getters cast the stored object to the column's .NET type and turn the InvalidCastException
' raised for a DBNull cell into a StrongTypingException. Callers are therefore expected to test a
' cell with the IsXNull functions, or DataRow.IsNull, before reading it. SetXNull writes DBNull
' back, and every setter stores straight into the row, so DataRow change tracking and column
' validation apply to each assignment.
Partial Public Class dsNorrarix
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtDriverAllowanceRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Decimal is a value type and cannot hold Nothing, so a missing amount can never come back
        ''' as zero or Nothing from this property. A DBNull cell makes the getter throw, and
        ''' IsexpenseamountNull is the typed way to detect that case first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property expenseamount() As Decimal
            Get
                ' The Try catches only InvalidCastException. Any other failure from the row
                ' indexer propagates unchanged, for example DeletedRowInaccessibleException when
                ' the row has been deleted.
                Try 
                    ' Indexing by the DataColumn object taken from the typed table avoids a lookup
                    ' by column name on every read.
                    Return CType(Me(Me.tabledtDriverAllowance.expenseamountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception, so the
                    ' failed conversion is still visible when the StrongTypingException is caught
                    ' higher up.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expenseamount' in table 'dtDriverAllowance' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the indexer raises the table's ColumnChanging and
                ' ColumnChanged events, and moves an Unchanged row to Modified. A value that the
                ' column cannot convert to its DataType throws ArgumentException.
                Me(Me.tabledtDriverAllowance.expenseamountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property carnumber() As String
            Get
                Try 
                    ' Worked case: a new row whose carnumber was never set holds the column
                    ' default, which is DBNull unless a default was configured. This cast then
                    ' fails, and the caller gets a StrongTypingException naming carnumber and
                    ' dtDriverAllowance, where IscarnumberNull would have returned True.
                    Return CType(Me(Me.tabledtDriverAllowance.carnumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'carnumber' in table 'dtDriverAllowance' is DBNull.", e)
                End Try
            End Get
            Set
                ' The string is stored as given, with no trimming here. A MaxLength configured on
                ' the column is enforced by the column when the value is stored, by throwing
                ' ArgumentException.
                Me(Me.tabledtDriverAllowance.carnumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property containernumber() As String
            Get
                Try 
                    ' This getter has the same shape as the others: the typed table supplies the
                    ' column, the cell is cast to String, and an empty cell surfaces as an
                    ' exception rather than as Nothing.
                    Return CType(Me(Me.tabledtDriverAllowance.containernumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'containernumber' in table 'dtDriverAllowance' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                ' Changing containernumber only touches this cell. No other column of the row is
                ' recalculated or cleared by this setter.
                Me(Me.tabledtDriverAllowance.containernumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property containertype() As String
            Get
                Try 
                    ' The error message names the column and the table. Because several tables
                    ' share column names such as clientname, the message is the quickest way to
                    ' tell which accessor failed.
                    Return CType(Me(Me.tabledtDriverAllowance.containertypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'containertype' in table 'dtDriverAllowance' is DBNull.", e)
                End Try
            End Get
            Set
                ' This is a plain store. Any allowed set of container type values is not checked
                ' here and would have to come from column constraints or the calling code.
                Me(Me.tabledtDriverAllowance.containertypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property clientname() As String
            Get
                Try 
                    ' The read goes to dtDriverAllowance's own clientnameColumn. It is distinct
                    ' from the same-named columns of the summary and request tables even when the
                    ' text stored is identical.
                    Return CType(Me(Me.tabledtDriverAllowance.clientnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clientname' in table 'dtDriverAllowance' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting clientname raises ColumnChanged like every other setter, so handlers on
                ' the table see each client change individually.
                Me(Me.tabledtDriverAllowance.clientnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property expensedate() As Date
            Get
                Try 
                    ' Date is a value type, so no sentinel such as Date.MinValue stands for a
                    ' missing date. A row without an expense date throws here, and
                    ' IsexpensedateNull must be checked first.
                    Return CType(Me(Me.tabledtDriverAllowance.expensedateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expensedate' in table 'dtDriverAllowance' is DBNull.", e)
                End Try
            End Get
            Set
                ' The full Date value is stored, including any time part. Nothing in this setter
                ' truncates to the day, so comparisons on the column see the time as well.
                Me(Me.tabledtDriverAllowance.expensedateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataColumn10() As String
            Get
                Try 
                    ' DataColumn10 follows the same String pattern. Its column object is
                    ' DataColumn10Column on the typed table.
                    Return CType(Me(Me.tabledtDriverAllowance.DataColumn10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn10' in table 'dtDriverAllowance' is DBNull.", e)
                End Try
            End Get
            Set
                ' As with the other setters, a RejectChanges call on the row restores the previous
                ' DataColumn10 value, because the indexer keeps the original version until
                ' AcceptChanges.
                Me(Me.tabledtDriverAllowance.DataColumn10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsemployeenameNull() As Boolean
            ' IsNull tests the row's current value for DBNull. This is the guard to call before
            ' any typed read of employeename that would otherwise throw StrongTypingException.
            Return Me.IsNull(Me.tabledtDriverAllowance.employeenameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetemployeenameNull()
            ' Convert.DBNull is the same object as DBNull.Value. If the column's AllowDBNull is
            ' False, this assignment throws NoNullAllowedException instead of clearing the cell.
            Me(Me.tabledtDriverAllowance.employeenameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdestinationNull() As Boolean
            ' Returns True only for DBNull. Any stored string, whatever its content, makes this
            ' False.
            Return Me.IsNull(Me.tabledtDriverAllowance.destinationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdestinationNull()
            ' Clearing destination is an edit like any other. The row becomes Modified if it was
            ' Unchanged, and ColumnChanged fires.
            Me(Me.tabledtDriverAllowance.destinationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsInterchangeNull() As Boolean
            ' Check this before reading Interchange so that a loop over the table's rows does not
            ' stop on the first row without a value.
            Return Me.IsNull(Me.tabledtDriverAllowance.InterchangeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetInterchangeNull()
            ' The same NoNullAllowedException rule applies here as for every SetXNull: it succeeds
            ' only where the column allows DBNull.
            Me(Me.tabledtDriverAllowance.InterchangeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsexpenseamountNull() As Boolean
            ' Example: after SetexpenseamountNull this returns True and reading expenseamount
            ' throws. After expenseamount = 12.5D it returns False and the getter yields 12.5.
            Return Me.IsNull(Me.tabledtDriverAllowance.expenseamountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetexpenseamountNull()
            ' Writing DBNull over an amount keeps the earlier value as the row's original version
            ' until AcceptChanges, so RejectChanges brings the amount back.
            Me(Me.tabledtDriverAllowance.expenseamountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscarnumberNull() As Boolean
            ' This is the test to pair with the carnumber getter, whose cast fails for exactly the
            ' rows where this returns True.
            Return Me.IsNull(Me.tabledtDriverAllowance.carnumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcarnumberNull()
            ' Clears the car number to DBNull. A later read of carnumber throws until a new string
            ' is assigned.
            Me(Me.tabledtDriverAllowance.carnumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscontainernumberNull() As Boolean
            ' This is the null test for containernumber. It reads the current row version, so a
            ' value that was just cleared already counts as null.
            Return Me.IsNull(Me.tabledtDriverAllowance.containernumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcontainernumberNull()
            ' After this call IscontainernumberNull returns True. The cell stays DBNull until the
            ' setter stores a string again.
            Me(Me.tabledtDriverAllowance.containernumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscontainertypeNull() As Boolean
            ' The null check for containertype works the same way as the others in this row: a
            ' DBNull comparison on the typed table's column object.
            Return Me.IsNull(Me.tabledtDriverAllowance.containertypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcontainertypeNull()
            ' The cell is cleared by writing DBNull directly, which raises ColumnChanging and
            ' ColumnChanged just as a normal assignment does.
            Me(Me.tabledtDriverAllowance.containertypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsclientnameNull() As Boolean
            ' This checks dtDriverAllowance's clientname column only. The summary and request
            ' tables have their own separate checks.
            Return Me.IsNull(Me.tabledtDriverAllowance.clientnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetclientnameNull()
            ' Clears clientname for this row. Other rows and other tables are not affected.
            Me(Me.tabledtDriverAllowance.clientnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsexpensedateNull() As Boolean
            ' Pair this with the expensedate getter, because a single empty date makes the getter
            ' throw partway through a loop over the rows.
            Return Me.IsNull(Me.tabledtDriverAllowance.expensedateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetexpensedateNull()
            ' Clearing the date leaves other columns of the row untouched. Only expensedate
            ' becomes DBNull.
            Me(Me.tabledtDriverAllowance.expensedateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDataColumn10Null() As Boolean
            ' This is the null test for DataColumn10, following the same pattern as the named
            ' columns.
            Return Me.IsNull(Me.tabledtDriverAllowance.DataColumn10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDataColumn10Null()
            ' This is the last clear helper of the driver allowance row. Like the others, it
            ' depends on the column allowing DBNull.
            Me(Me.tabledtDriverAllowance.DataColumn10Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class dtShippedSummaryRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' A typed reference to the owning table, set once in the constructor. Every accessor below
        ''' reads its column objects through it, so it must be assigned before any property is used.
        ''' </summary>
        Private tabledtShippedSummary As dtShippedSummaryDataTable
        
        ''' <summary>
        ''' DataRowBuilder instances are created only by System.Data's DataTable, so rows of this
        ''' class come into being through the table, for example via NewRow, and not by direct
        ''' construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to its table and record from the builder.
            ' Me.Table is available only after this call.
            MyBase.New(rb)
            ' The cast assumes the builder belongs to a dtShippedSummaryDataTable. A row built for
            ' any other table type would make CType throw InvalidCastException here.
            Me.tabledtShippedSummary = CType(Me.Table,dtShippedSummaryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property clientname() As String
            Get
                Try 
                    ' This reads dtShippedSummary's own clientnameColumn. The exception text names
                    ' dtShippedSummary, so failures here can be told apart from those in the
                    ' driver allowance tables.
                    Return CType(Me(Me.tabledtShippedSummary.clientnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clientname' in table 'dtShippedSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtShippedSummary.clientnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property exportStatus() As String
            Get
                Try 
                    ' exportStatus is read as a plain String. No value set or mapping is applied
                    ' by this accessor.
                    Return CType(Me(Me.tabledtShippedSummary.exportStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'exportStatus' in table 'dtShippedSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtShippedSummary.exportStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContainerMix() As String
            Get
                Try 
                    ' ContainerMix is returned exactly as stored. This row builds or parses
                    ' nothing from the integer counts.
                    Return CType(Me(Me.tabledtShippedSummary.ContainerMixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContainerMix' in table 'dtShippedSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtShippedSummary.ContainerMixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContainerStatus() As String
            Get
                Try 
                    ' The message for this column is joined from two literals. The runtime text is
                    ' the same single sentence as the other getters produce.
                    Return CType(Me(Me.tabledtShippedSummary.ContainerStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContainerStatus' in table 'dtShippedSummary' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabledtShippedSummary.ContainerStatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' F40FT, T20FT and Trucks are Integer columns. As with the Decimal amount, an empty cell
        ''' cannot be read as 0 and must be tested with the matching IsXNull function first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property F40FT() As Integer
            Get
                Try 
                    ' CType unboxes the stored Integer. A DBNull cell fails the conversion and is
                    ' rethrown as StrongTypingException.
                    Return CType(Me(Me.tabledtShippedSummary.F40FTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F40FT' in table 'dtShippedSummary' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning an Integer boxes it into the cell and raises ColumnChanged. No running
                ' total or related column is updated by this setter.
                Me(Me.tabledtShippedSummary.F40FTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T20FT() As Integer
            Get
                Try 
                    ' This getter uses the same Integer read as F40FT, against T20FTColumn.
                    Return CType(Me(Me.tabledtShippedSummary.T20FTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T20FT' in table 'dtShippedSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtShippedSummary.T20FTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Trucks() As Integer
            Get
                Try 
                    ' Trucks uses the same Integer read. A summary row that has never had a truck
                    ' count set throws here rather than returning 0.
                    Return CType(Me(Me.tabledtShippedSummary.TrucksColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trucks' in table 'dtShippedSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtShippedSummary.TrucksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsclientnameNull() As Boolean
            ' This null check is separate from the one of the same name in dtDriverAllowanceRow,
            ' because each tests its own table's column object.
            Return Me.IsNull(Me.tabledtShippedSummary.clientnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetclientnameNull()
            ' Clears the summary row's client name. Reading clientname afterwards throws until it
            ' is set again.
            Me(Me.tabledtShippedSummary.clientnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsexportStatusNull() As Boolean
            ' Check this before reading exportStatus on rows whose status may not have been filled
            ' in.
            Return Me.IsNull(Me.tabledtShippedSummary.exportStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetexportStatusNull()
            Me(Me.tabledtShippedSummary.exportStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsContainerMixNull() As Boolean
            ' Returns True when ContainerMix holds DBNull. The integer count columns are not
            ' consulted.
            Return Me.IsNull(Me.tabledtShippedSummary.ContainerMixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetContainerMixNull()
            Me(Me.tabledtShippedSummary.ContainerMixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsContainerStatusNull() As Boolean
            ' This is the null test for ContainerStatus, using the same DBNull comparison as the
            ' other checks.
            Return Me.IsNull(Me.tabledtShippedSummary.ContainerStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetContainerStatusNull()
            Me(Me.tabledtShippedSummary.ContainerStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsF40FTNull() As Boolean
            ' Example: a row with F40FT = 3 and T20FT never set gives IsF40FTNull False and
            ' IsT20FTNull True. Reading F40FT returns 3, while reading T20FT throws
            ' StrongTypingException.
            Return Me.IsNull(Me.tabledtShippedSummary.F40FTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetF40FTNull()
            ' Clearing an Integer count stores DBNull, not 0, so code that sums the column must
            ' skip rows where IsF40FTNull is True.
            Me(Me.tabledtShippedSummary.F40FTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsT20FTNull() As Boolean
            ' This is the guard for the T20FT getter and works the same way as IsF40FTNull.
            Return Me.IsNull(Me.tabledtShippedSummary.T20FTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetT20FTNull()
            Me(Me.tabledtShippedSummary.T20FTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrucksNull() As Boolean
            ' This is the guard for Trucks. True means the count is absent, which the Integer
            ' property has no way to express.
            Return Me.IsNull(Me.tabledtShippedSummary.TrucksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrucksNull()
            ' The last clear helper of the summary row. It throws NoNullAllowedException if the
            ' column does not allow DBNull.
            Me(Me.tabledtShippedSummary.TrucksColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dtDriverAllowanceRequestsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Construction follows the same order as in the summary row: the base constructor runs
        ''' first, then the typed table reference is taken from Me.Table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Every property below reads through tabledtDriverAllowanceRequests, so a row whose
            ' table is not a dtDriverAllowanceRequestsDataTable fails at this cast rather than
            ' later.
            Me.tabledtDriverAllowanceRequests = CType(Me.Table,dtDriverAllowanceRequestsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property employeename() As String
            Get
                Try 
                    ' A DBNull employeename surfaces as StrongTypingException. DataRow.IsNull on
                    ' the column can be used to test the cell before reading it.
                    Return CType(Me(Me.tabledtDriverAllowanceRequests.employeenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'employeename' in table 'dtDriverAllowanceRequests' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                ' The setter stores the name without validation. Column constraints such as
                ' MaxLength or AllowDBNull are applied by the DataColumn during the assignment.
                Me(Me.tabledtDriverAllowanceRequests.employeenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property destination() As String
            Get
                Try 
                    ' This reads the request table's destinationColumn, which is independent of
                    ' the destination column in dtDriverAllowance.
                    Return CType(Me(Me.tabledtDriverAllowanceRequests.destinationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'destination' in table 'dtDriverAllowanceRequests' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDriverAllowanceRequests.destinationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Interchange() As String
            Get
                Try 
                    ' Interchange is returned as stored text. An empty cell throws rather than
                    ' yielding Nothing.
                    Return CType(Me(Me.tabledtDriverAllowanceRequests.InterchangeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Interchange' in table 'dtDriverAllowanceRequests' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDriverAllowanceRequests.InterchangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property expenseamount() As Decimal
            Get
                Try 
                    ' This Decimal read uses the request table's own column object, so its value
                    ' is independent of the same-named property on dtDriverAllowanceRow.
                    Return CType(Me(Me.tabledtDriverAllowanceRequests.expenseamountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'expenseamount' in table 'dtDriverAllowanceRequests' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                ' The Decimal is stored as is, with no rounding in this setter. Scale is kept as
                ' given, so 12.50D and 12.5D remain distinct Decimal representations.
                Me(Me.tabledtDriverAllowanceRequests.expenseamountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property carnumber() As String
            Get
                Try 
                    ' Like the other request getters, a missing car number throws
                    ' StrongTypingException, with the original InvalidCastException as its inner
                    ' exception.
                    Return CType(Me(Me.tabledtDriverAllowanceRequests.carnumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'carnumber' in table 'dtDriverAllowanceRequests' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDriverAllowanceRequests.carnumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property containernumber() As String
            Get
                Try 
                    ' This is a String cast on the request table's containernumberColumn, with the
                    ' same DBNull handling as above.
                    Return CType(Me(Me.tabledtDriverAllowanceRequests.containernumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'containernumber' in table 'dtDriverAllowanceRequests' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDriverAllowanceRequests.containernumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property containertype() As String
            Get
                Try 
                    ' containertype is read without interpretation. Callers compare the returned
                    ' text themselves.
                    Return CType(Me(Me.tabledtDriverAllowanceRequests.containertypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'containertype' in table 'dtDriverAllowanceRequests' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtDriverAllowanceRequests.containertypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property clientname() As String
            Get
                Try 
                    ' clientname on a request row throws when the cell is DBNull. Test the column
                    ' with DataRow.IsNull before reading it if the value may be absent.
                    Return CType(Me(Me.tabledtDriverAllowanceRequests.clientnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clientname' in table 'dtDriverAllowanceRequests' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' This is the last setter of the request row. Like all the others, it writes
                ' through the row indexer, so table events and change tracking apply.
                Me(Me.tabledtDriverAllowanceRequests.clientnameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
