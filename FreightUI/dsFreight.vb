' Adds typed row classes to the dsFreight DataSet so callers can read and write cells of its
' container-vehicle, shipment-info and container-deposit tables through named properties instead
' of column lookups. Each row holds a reference to its owning typed table, and every accessor
' indexes the row with that table's DataColumn objects. Getters convert the stored value to String
' or Integer. When a cell holds DBNull, that conversion raises InvalidCastException, which the
' getter turns into a StrongTypingException. Callers reading a column that may be empty should
' therefore test the matching Is...Null function first. Set...Null writes DBNull into the same
' column, and from then on the getter throws until a real value is assigned again.
Option Strict Off
Option Explicit On

Partial Public Class dsFreight
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtContainerVehiclesRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads and writes the chasisnumber cell as text. DebuggerNonUserCode makes the debugger
        ''' step over this accessor by default, so a StrongTypingException raised here shows up at
        ''' the caller's line. A cell that was never filled or was cleared by SetchasisnumberNull
        ''' holds DBNull and makes the getter throw rather than return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property chasisnumber() As String
            Get
                ' Converting DBNull to String raises InvalidCastException, so this block is where
                ' a missing value is detected.
                Try 
                    Return CType(Me(Me.tabledtContainerVehicles.chasisnumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Rewrapping keeps the original exception as InnerException and gives the
                    ' caller a StrongTypingException that names the column and table. Every getter
                    ' in these row classes throws this same exception type for an empty cell.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chasisnumber' in table 'dtContainerVehicles' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the DataRow indexer makes the DataRow convert the value to the
                ' column's type and raise the table's ColumnChanging and ColumnChanged events. For
                ' an Unchanged row outside an edit, the write also moves RowState to Modified. A
                ' read-only column makes the indexer throw ReadOnlyException here.
                Me(Me.tabledtContainerVehicles.chasisnumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and writes the vehiclename cell as text, with the same cast-and-rethrow rule as
        ''' chasisnumber. IsvehiclenameNull is the test that does not throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vehiclename() As String
            Get
                Try 
                    ' The indexer reads the row's default version. On a deleted row it throws
                    ' DeletedRowInaccessibleException, which is not an InvalidCastException, so it
                    ' passes through the Catch unchanged.
                    Return CType(Me(Me.tabledtContainerVehicles.vehiclenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vehiclename' in table 'dtContainerVehicles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtContainerVehicles.vehiclenameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and writes the model cell as text. The getter catches only InvalidCastException,
        ''' so any other failure from the indexer reaches the caller as raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property model() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtContainerVehicles.modelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'model' in table 'dtContainerVehicles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtContainerVehicles.modelColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and writes the condition cell as text. This property does not check the text
        ''' against any fixed set of values; the setter passes whatever string it receives to the
        ''' DataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property condition() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtContainerVehicles.conditionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'condition' in table 'dtContainerVehicles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtContainerVehicles.conditionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and writes the containernumber cell as text. For example, after
        ''' SetcontainernumberNull, IscontainernumberNull returns True and reading this property
        ''' throws StrongTypingException. Assigning any string through the setter makes
        ''' IscontainernumberNull return False again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property containernumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtContainerVehicles.containernumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message is split over two literals joined with &, and the joined text
                    ' reads the same as the one-line messages of the other getters.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'containernumber' in table 'dtContainerVehicles' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledtContainerVehicles.containernumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The yearofmanufacture cell is typed as String, so the year is kept as text. Sorting or
        ''' comparing these values is textual unless the caller parses them, and the setter accepts
        ''' any string, not only digits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property yearofmanufacture() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtContainerVehicles.yearofmanufactureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'yearofmanufacture' in table 'dtContainerVehicles' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtContainerVehicles.yearofmanufactureColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tests the housebillofladingColumn cell for DBNull through DataRow.IsNull. This call
        ''' never throws for an empty cell, so it is the guard to use before reading that column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IshousebillofladingNull() As Boolean
            Return Me.IsNull(Me.tabledtContainerVehicles.housebillofladingColumn)
        End Function
        
        ''' <summary>
        ''' Clears the housebillofladingColumn cell by storing Convert.DBNull, which is
        ''' DBNull.Value. Like any write, it raises the column change events and can move the row to
        ''' Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SethousebillofladingNull()
            Me(Me.tabledtContainerVehicles.housebillofladingColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pairs with the chasisnumber getter: True means the getter would throw
        ''' StrongTypingException, and False means it returns the stored text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IschasisnumberNull() As Boolean
            Return Me.IsNull(Me.tabledtContainerVehicles.chasisnumberColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull rather than an empty string. Afterwards IschasisnumberNull returns True
        ''' and the getter throws until a new value is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetchasisnumberNull()
            Me(Me.tabledtContainerVehicles.chasisnumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the vehiclename cell that does not throw; use it before the getter
        ''' whenever the cell may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvehiclenameNull() As Boolean
            Return Me.IsNull(Me.tabledtContainerVehicles.vehiclenameColumn)
        End Function
        
        ''' <summary>
        ''' Clears vehiclename to DBNull. If the column disallows DBNull, the DataRow rejects this
        ''' write with NoNullAllowedException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvehiclenameNull()
            Me(Me.tabledtContainerVehicles.vehiclenameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only when the model cell holds DBNull. Any stored text, including text of
        ''' zero length, returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmodelNull() As Boolean
            Return Me.IsNull(Me.tabledtContainerVehicles.modelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmodelNull()
            Me(Me.tabledtContainerVehicles.modelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsconditionNull() As Boolean
            Return Me.IsNull(Me.tabledtContainerVehicles.conditionColumn)
        End Function
        
        ''' <summary>
        ''' Clears the condition cell. It is the only way in this class to make IsconditionNull
        ''' return True, because the setter takes a String value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetconditionNull()
            Me(Me.tabledtContainerVehicles.conditionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscontainernumberNull() As Boolean
            Return Me.IsNull(Me.tabledtContainerVehicles.containernumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcontainernumberNull()
            Me(Me.tabledtContainerVehicles.containernumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Separates an absent year (DBNull) from any stored text. Text that is not numeric still
        ''' counts as not null here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsyearofmanufactureNull() As Boolean
            Return Me.IsNull(Me.tabledtContainerVehicles.yearofmanufactureColumn)
        End Function
        
        ''' <summary>
        ''' Clears yearofmanufacture. A later read of the property throws until a new string is
        ''' assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetyearofmanufactureNull()
            Me(Me.tabledtContainerVehicles.yearofmanufactureColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class dtShipmentInfoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning dtShipmentInfoDataTable, set once in the constructor.
        ''' Every accessor below reaches its column objects through this field, so it must be
        ''' assigned before any property is used.
        ''' </summary>
        Private tabledtShipmentInfo As dtShipmentInfoDataTable
        
        ''' <summary>
        ''' Takes a DataRowBuilder, which user code cannot create, so rows come from the table's own
        ''' new-row path. Friend scope keeps callers outside the assembly from calling this
        ''' constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to its table, so it must run before Me.Table
            ' is read on the next line.
            MyBase.New(rb)
            ' Caching the cast avoids repeating it on every property access. If the row's table
            ' were not a dtShipmentInfoDataTable, this CType would throw InvalidCastException and
            ' the row would not be built.
            Me.tabledtShipmentInfo = CType(Me.Table,dtShipmentInfoDataTable)
        End Sub
        
        ''' <summary>
        ''' Reads and writes the pshipment cell as Integer. For example, a cell holding 7 returns 7,
        ''' while a DBNull cell cannot be converted to Integer, so the getter throws
        ''' StrongTypingException instead of returning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pshipment() As Integer
            Get
                Try 
                    ' CType converts the boxed cell to Integer, and a DBNull cell fails this
                    ' conversion with InvalidCastException.
                    Return CType(Me(Me.tabledtShipmentInfo.pshipmentColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pshipment' in table 'dtShipmentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes an Integer, so callers cannot pass DBNull through it;
                ' SetpshipmentNull is the only way in this class to clear the cell.
                Me(Me.tabledtShipmentInfo.pshipmentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and writes the pcontainers cell as Integer, in the same way as pshipment. The
        ''' class enforces no relation between the two, so any pair of values is accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pcontainers() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtShipmentInfo.pcontainersColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcontainers' in table 'dtShipmentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtShipmentInfo.pcontainersColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and writes the pshipmentTransit cell as Integer. The setter does not check that
        ''' the value stays within pshipment or that it is non-negative; a negative value is stored
        ''' as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pshipmentTransit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtShipmentInfo.pshipmentTransitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pshipmentTransit' in table 'dtShipmentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtShipmentInfo.pshipmentTransitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pcontainersTransit() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtShipmentInfo.pcontainersTransitColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcontainersTransit' in table 'dtShipmentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtShipmentInfo.pcontainersTransitColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and writes the pshipmentImport cell as Integer. The class keeps no totals:
        ''' pshipment is not recomputed from the import, export or transit columns, so a caller that
        ''' changes one of them must update any related column itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pshipmentImport() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtShipmentInfo.pshipmentImportColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pshipmentImport' in table 'dtShipmentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtShipmentInfo.pshipmentImportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pcontainersImport() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtShipmentInfo.pcontainersImportColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcontainersImport' in table 'dtShipmentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtShipmentInfo.pcontainersImportColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and writes the pshipmentExport cell as Integer. Reading a cell that is still
        ''' DBNull throws StrongTypingException, so a new row needs this column assigned, or checked
        ''' with IspshipmentExportNull, before it is read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pshipmentExport() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtShipmentInfo.pshipmentExportColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pshipmentExport' in table 'dtShipmentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtShipmentInfo.pshipmentExportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pcontainersExport() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtShipmentInfo.pcontainersExportColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcontainersExport' in table 'dtShipmentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtShipmentInfo.pcontainersExportColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' pshipmentTransitImport has its own column and is not derived from pshipmentTransit or
        ''' pshipmentImport. Writing one of those three leaves the others as they were.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pshipmentTransitImport() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtShipmentInfo.pshipmentTransitImportColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The message is split over two concatenated literals only to shorten the
                    ' source line; the joined text is one sentence.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pshipmentTransitImport' in table 'dtShipmentInfo' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtShipmentInfo.pshipmentTransitImportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pcontainersTransitImport() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtShipmentInfo.pcontainersTransitImportColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcontainersTransitImport' in table 'dtShipmentInfo' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtShipmentInfo.pcontainersTransitImportColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and writes pshipmentTransitExport as Integer, stored separately from
        ''' pshipmentTransit and pshipmentExport, with the same DBNull rule as the other getters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pshipmentTransitExport() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtShipmentInfo.pshipmentTransitExportColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pshipmentTransitExport' in table 'dtShipmentInfo' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtShipmentInfo.pshipmentTransitExportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pcontainersTransitExport() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtShipmentInfo.pcontainersTransitExportColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pcontainersTransitExport' in table 'dtShipmentInfo' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtShipmentInfo.pcontainersTransitExportColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads and writes the forwarder cell as text. It is the only String property in this row
        ''' class, and like the Integer properties it throws StrongTypingException when the cell
        ''' holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property forwarder() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtShipmentInfo.forwarderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'forwarder' in table 'dtShipmentInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtShipmentInfo.forwarderColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An Integer property cannot represent absence, so this test is the only way to tell an
        ''' empty pshipment cell from a stored value. Check it before summing or displaying the
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspshipmentNull() As Boolean
            Return Me.IsNull(Me.tabledtShipmentInfo.pshipmentColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in pshipment. Afterwards IspshipmentNull returns True, and the pshipment
        ''' getter throws until an Integer is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpshipmentNull()
            Me(Me.tabledtShipmentInfo.pshipmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspcontainersNull() As Boolean
            Return Me.IsNull(Me.tabledtShipmentInfo.pcontainersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpcontainersNull()
            Me(Me.tabledtShipmentInfo.pcontainersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspshipmentTransitNull() As Boolean
            Return Me.IsNull(Me.tabledtShipmentInfo.pshipmentTransitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpshipmentTransitNull()
            Me(Me.tabledtShipmentInfo.pshipmentTransitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspcontainersTransitNull() As Boolean
            Return Me.IsNull(Me.tabledtShipmentInfo.pcontainersTransitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpcontainersTransitNull()
            Me(Me.tabledtShipmentInfo.pcontainersTransitColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For example, a row with pshipmentImport set to 3 returns False here. After
        ''' SetpshipmentImportNull the test returns True, and the property getter throws instead of
        ''' returning 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspshipmentImportNull() As Boolean
            Return Me.IsNull(Me.tabledtShipmentInfo.pshipmentImportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpshipmentImportNull()
            Me(Me.tabledtShipmentInfo.pshipmentImportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspcontainersImportNull() As Boolean
            Return Me.IsNull(Me.tabledtShipmentInfo.pcontainersImportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpcontainersImportNull()
            Me(Me.tabledtShipmentInfo.pcontainersImportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspshipmentExportNull() As Boolean
            Return Me.IsNull(Me.tabledtShipmentInfo.pshipmentExportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpshipmentExportNull()
            Me(Me.tabledtShipmentInfo.pshipmentExportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspcontainersExportNull() As Boolean
            Return Me.IsNull(Me.tabledtShipmentInfo.pcontainersExportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpcontainersExportNull()
            Me(Me.tabledtShipmentInfo.pcontainersExportColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DataRow.IsNull(column) looks at the row's default version, so inside a BeginEdit it sees
        ''' the proposed value rather than the original one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspshipmentTransitImportNull() As Boolean
            Return Me.IsNull(Me.tabledtShipmentInfo.pshipmentTransitImportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpshipmentTransitImportNull()
            Me(Me.tabledtShipmentInfo.pshipmentTransitImportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspcontainersTransitImportNull() As Boolean
            Return Me.IsNull(Me.tabledtShipmentInfo.pcontainersTransitImportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpcontainersTransitImportNull()
            Me(Me.tabledtShipmentInfo.pcontainersTransitImportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspshipmentTransitExportNull() As Boolean
            Return Me.IsNull(Me.tabledtShipmentInfo.pshipmentTransitExportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpshipmentTransitExportNull()
            Me(Me.tabledtShipmentInfo.pshipmentTransitExportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IspcontainersTransitExportNull() As Boolean
            Return Me.IsNull(Me.tabledtShipmentInfo.pcontainersTransitExportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetpcontainersTransitExportNull()
            Me(Me.tabledtShipmentInfo.pcontainersTransitExportColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True only for a DBNull forwarder cell; stored text of any length returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsforwarderNull() As Boolean
            Return Me.IsNull(Me.tabledtShipmentInfo.forwarderColumn)
        End Function
        
        ''' <summary>
        ''' Clears forwarder to DBNull. Reading the forwarder property afterwards throws
        ''' StrongTypingException until a string is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetforwarderNull()
            Me(Me.tabledtShipmentInfo.forwarderColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dtContainerDepositExpRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Builds a row for dtContainerDepositExp from the DataRowBuilder passed in by the table.
        ''' It follows the same two steps as the dtShipmentInfoRow constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base call attaches the row to its table first. Without it, Me.Table would not
            ' yet refer to the owning table on the next line.
            MyBase.New(rb)
            ' Stores the typed table once so later accessors on this row can reach its columns
            ' without casting again. A table of another type would make this CType throw
            ' InvalidCastException.
            Me.tabledtContainerDepositExp = CType(Me.Table,dtContainerDepositExpDataTable)
        End Sub
        
    End Class
    
End Class
