' Strongly typed row classes for a dashboard DataSet, one class per table, each turning a plain
' DataRow into named properties typed as String or Integer. Each row reaches its cells through the
' column objects of its owning typed table, held in a field that refers to that table; each
' constructor here fills that field from Me.Table right after the base DataRow is built. The
' getters convert the stored object and turn a DBNull cell into StrongTypingException, so callers
' should test the matching IsXxxNull function before reading a field that may be empty. The
' SetXxxNull subs are how a field is cleared, because the Integer setters cannot carry a null.
Option Strict Off
Option Explicit On

Partial Public Class dsDashBoard
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtOperationStaffRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed view of the BL column: the getter converts the stored object to Integer and the
        ''' setter puts the Integer back into the row. The two attributes let the debugger step over
        ''' this accessor and mark it as produced by the TypedDataSetGenerator tool named in the
        ''' attribute.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BL() As Integer
            Get
                ' The conversion sits in a Try because a DBNull in the cell makes the VB
                ' conversion raise InvalidCastException, and that is the one exception type this
                ' block translates.
                Try 
                    ' Looks the value up by the table's BLColumn object rather than by name or
                    ' ordinal, so the read keeps pointing at the right column even if columns are
                    ' reordered. With Option Strict Off, CType goes through the VB runtime
                    ' conversion, so a stored 7 comes back as 7 and a DBNull fails.
                    Return CType(Me(Me.tabledtOperationStaff.BLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' Rethrows as StrongTypingException with the original exception kept as the
                    ' inner exception, giving callers one DataSet exception type for reading an
                    ' empty typed field; guarding the read with IsBLNull avoids it.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BL' in table 'dtOperationStaff' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assignment goes through the DataRow indexer, so the usual DataRow rules apply:
                ' column-change events fire, the value is converted to the column's DataType, and
                ' change tracking records the edit. An Integer can never be null, so clearing this
                ' field needs SetBLNull.
                Me(Me.tabledtOperationStaff.BLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when the StaffName cell holds DBNull, tested by DataRow.IsNull against the column
        ''' object rather than by comparing the value itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStaffNameNull() As Boolean
            Return Me.IsNull(Me.tabledtOperationStaff.StaffNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStaffNameNull()
            ' Writes Convert.DBNull, the DataRow form of an empty cell, not Nothing; afterwards
            ' IsStaffNameNull returns True. If the column is defined with AllowDBNull set to
            ' False, this assignment throws NoNullAllowedException instead.
            Me(Me.tabledtOperationStaff.StaffNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTUEsNull() As Boolean
            Return Me.IsNull(Me.tabledtOperationStaff.TUEsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTUEsNull()
            ' Clears the TUEs cell to DBNull; storing 0 instead would be a real value and would
            ' not make IsTUEsNull return True.
            Me(Me.tabledtOperationStaff.TUEsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExamMonthNull() As Boolean
            ' ExamMonth and ExamMonthID are separate columns with separate null checks; one can be
            ' empty while the other holds a value, so each must be tested on its own before use.
            Return Me.IsNull(Me.tabledtOperationStaff.ExamMonthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExamMonthNull()
            Me(Me.tabledtOperationStaff.ExamMonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExamMonthIDNull() As Boolean
            ' Null check for the numeric month column only; a True here says nothing about whether
            ' the text ExamMonth cell is filled.
            Return Me.IsNull(Me.tabledtOperationStaff.ExamMonthIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExamMonthIDNull()
            ' Clears only ExamMonthID; the ExamMonth text cell keeps whatever it held.
            Me(Me.tabledtOperationStaff.ExamMonthIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBLNull() As Boolean
            ' Returns True for a DBNull BL cell, which is exactly the case where the BL getter
            ' above throws, so a safe read looks like: If Not row.IsBLNull() Then total += row.BL.
            Return Me.IsNull(Me.tabledtOperationStaff.BLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBLNull()
            ' After this call IsBLNull becomes True and reading BL throws StrongTypingException
            ' until a number is assigned again.
            Me(Me.tabledtOperationStaff.BLColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class dtImportClientsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reference to the owning table, typed as dtImportClientsDataTable so the accessors can
        ''' reach its column properties directly instead of casting Me.Table on every read and
        ''' write.
        ''' </summary>
        Private tabledtImportClients As dtImportClientsDataTable
        
        ''' <summary>
        ''' Friend constructor taking a DataRowBuilder: code outside this assembly cannot create
        ''' these rows directly, and rows come from the owning table's row creation, which supplies
        ''' the builder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor runs first and attaches the row to its table, which makes
            ' Me.Table available for the cast on the next line.
            MyBase.New(rb)
            ' Casts the owning table to its typed class; if the builder belongs to a table of
            ' another type, this CType throws InvalidCastException and the row is never built.
            Me.tabledtImportClients = CType(Me.Table,dtImportClientsDataTable)
        End Sub
        
        ''' <summary>
        ''' Client name as text; a DBNull cell throws StrongTypingException on read, so test
        ''' IsClientnameNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Clientname() As String
            Get
                Try 
                    ' Converting a DBNull to String raises InvalidCastException under VB
                    ' conversion rules, which is what routes an empty cell into the Catch below.
                    Return CType(Me(Me.tabledtImportClients.ClientnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientname' in table 'dtImportClients' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the text as given; no trimming or length check happens in this setter,
                ' only whatever limits the column itself defines.
                Me(Me.tabledtImportClients.ClientnameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TUEs count for a client row as an Integer; the same null rules apply as for Clientname,
        ''' with IsTUEsNull as the guard.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TUEs() As Integer
            Get
                Try 
                    ' Because CType runs with Option Strict Off, a cell holding a boxed 25 returns
                    ' 25; a DBNull cell fails the conversion and goes to the Catch.
                    Return CType(Me(Me.tabledtImportClients.TUEsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TUEs' in table 'dtImportClients' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting 0 stores a real zero, which is different from the DBNull that
                ' SetTUEsNull writes; only the latter makes IsTUEsNull return True.
                Me(Me.tabledtImportClients.TUEsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Cleared date held as a String property, not a Date: the getter converts the stored
        ''' object to String and does no date parsing, so any formatting or date comparison is left
        ''' to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DateCleared() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtImportClients.DateClearedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateCleared' in table 'dtImportClients' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes the text as given; nothing here checks that it is a valid date.
                Me(Me.tabledtImportClients.DateClearedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsClientnameNull() As Boolean
            ' Guard for Clientname: True only when the cell is DBNull.
            Return Me.IsNull(Me.tabledtImportClients.ClientnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetClientnameNull()
            ' Clears the client name to DBNull; a later read of Clientname then throws until a new
            ' name is set.
            Me(Me.tabledtImportClients.ClientnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTUEsNull() As Boolean
            Return Me.IsNull(Me.tabledtImportClients.TUEsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTUEsNull()
            Me(Me.tabledtImportClients.TUEsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDateClearedNull() As Boolean
            ' True when DateCleared holds DBNull; reading DateCleared in that state throws
            ' StrongTypingException.
            Return Me.IsNull(Me.tabledtImportClients.DateClearedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDateClearedNull()
            ' Resets DateCleared to DBNull, which IsDateClearedNull then reports as True.
            Me(Me.tabledtImportClients.DateClearedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class dtOperationStaffYearRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning dtOperationStaffYearDataTable, filled once in the
        ''' constructor and used by every accessor in this row.
        ''' </summary>
        Private tabledtOperationStaffYear As dtOperationStaffYearDataTable
        
        ''' <summary>
        ''' Same construction path as the other row types: base DataRow first, then the cast of
        ''' Me.Table to the typed table so the field above is ready before any property is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtOperationStaffYear = CType(Me.Table,dtOperationStaffYearDataTable)
        End Sub
        
        ''' <summary>
        ''' Staff name text for a year row; read it only after IsStaffNameNull returns False,
        ''' otherwise the getter throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StaffName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtOperationStaffYear.StaffNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StaffName' in table 'dtOperationStaffYear' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOperationStaffYear.StaffNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TUEs total as Integer; in this row it sits beside ExamYear, ExamMonthID and BL, each of
        ''' which can be null on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TUEs() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtOperationStaffYear.TUEsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TUEs' in table 'dtOperationStaffYear' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOperationStaffYear.TUEsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExamYear is held as a String while ExamMonthID is an Integer, so code that combines the
        ''' two into a period has to convert the year itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExamYear() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtOperationStaffYear.ExamYearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExamYear' in table 'dtOperationStaffYear' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOperationStaffYear.ExamYearColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Numeric month identifier, read through the same DBNull-to-StrongTypingException path as
        ''' the other Integer fields.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExamMonthID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtOperationStaffYear.ExamMonthIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExamMonthID' in table 'dtOperationStaffYear' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOperationStaffYear.ExamMonthIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BL as Integer for the year row; like TUEs it cannot be set to null through this
        ''' property, only through SetBLNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtOperationStaffYear.BLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BL' in table 'dtOperationStaffYear' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtOperationStaffYear.BLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStaffNameNull() As Boolean
            Return Me.IsNull(Me.tabledtOperationStaffYear.StaffNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStaffNameNull()
            Me(Me.tabledtOperationStaffYear.StaffNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTUEsNull() As Boolean
            Return Me.IsNull(Me.tabledtOperationStaffYear.TUEsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTUEsNull()
            Me(Me.tabledtOperationStaffYear.TUEsColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when ExamYear is DBNull; an empty cell here means the getter throws rather than
        ''' returning any default year.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExamYearNull() As Boolean
            Return Me.IsNull(Me.tabledtOperationStaffYear.ExamYearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExamYearNull()
            Me(Me.tabledtOperationStaffYear.ExamYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExamMonthIDNull() As Boolean
            Return Me.IsNull(Me.tabledtOperationStaffYear.ExamMonthIDColumn)
        End Function
        
        ''' <summary>
        ''' Clears ExamMonthID to DBNull without touching ExamYear, so a row can end up with a year
        ''' but no month.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExamMonthIDNull()
            Me(Me.tabledtOperationStaffYear.ExamMonthIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBLNull() As Boolean
            Return Me.IsNull(Me.tabledtOperationStaffYear.BLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBLNull()
            Me(Me.tabledtOperationStaffYear.BLColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class dtShiplineStaffRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning dtShiplineStaffDataTable, set in the constructor and read
        ''' by every accessor below.
        ''' </summary>
        Private tabledtShiplineStaff As dtShiplineStaffDataTable
        
        ''' <summary>
        ''' Friend constructor driven by a DataRowBuilder, following the same two steps as the other
        ''' row types.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' If Me.Table is not a dtShiplineStaffDataTable this cast throws, so a row of this
            ' class can only live in that table.
            Me.tabledtShiplineStaff = CType(Me.Table,dtShiplineStaffDataTable)
        End Sub
        
        ''' <summary>
        ''' Staff name text; guard reads with IsStaffNameNull, since a DBNull cell makes this getter
        ''' throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StaffName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtShiplineStaff.StaffNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StaffName' in table 'dtShiplineStaff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtShiplineStaff.StaffNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TUEs() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtShiplineStaff.TUEsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TUEs' in table 'dtShiplineStaff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtShiplineStaff.TUEsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ExamMonth is the text form and ExamMonthID below the Integer form of the month in this
        ''' table; nothing in this row keeps the two in step, so a caller that sets one must set the
        ''' other itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExamMonth() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtShiplineStaff.ExamMonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExamMonth' in table 'dtShiplineStaff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtShiplineStaff.ExamMonthColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer month identifier; with Option Strict Off the VB conversion in the getter accepts
        ''' any stored object that converts to Integer and fails only with InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExamMonthID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtShiplineStaff.ExamMonthIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExamMonthID' in table 'dtShiplineStaff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtShiplineStaff.ExamMonthIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BL count as Integer; assigning a value replaces any DBNull previously written by
        ''' SetBLNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtShiplineStaff.BLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BL' in table 'dtShiplineStaff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtShiplineStaff.BLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStaffNameNull() As Boolean
            ' DataRow.IsNull check on the StaffName column object, the guard for the StaffName
            ' getter above.
            Return Me.IsNull(Me.tabledtShiplineStaff.StaffNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStaffNameNull()
            Me(Me.tabledtShiplineStaff.StaffNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTUEsNull() As Boolean
            Return Me.IsNull(Me.tabledtShiplineStaff.TUEsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTUEsNull()
            Me(Me.tabledtShiplineStaff.TUEsColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' ExamMonth and ExamMonthID have separate null flags; clearing one with its SetXxxNull
        ''' leaves the other untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExamMonthNull() As Boolean
            Return Me.IsNull(Me.tabledtShiplineStaff.ExamMonthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExamMonthNull()
            Me(Me.tabledtShiplineStaff.ExamMonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExamMonthIDNull() As Boolean
            ' True when ExamMonthID is DBNull; the getter for that field throws in exactly this
            ' case.
            Return Me.IsNull(Me.tabledtShiplineStaff.ExamMonthIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExamMonthIDNull()
            Me(Me.tabledtShiplineStaff.ExamMonthIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBLNull() As Boolean
            Return Me.IsNull(Me.tabledtShiplineStaff.BLColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull to BL; afterwards IsBLNull returns True and the BL getter throws until a
        ''' number is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBLNull()
            Me(Me.tabledtShiplineStaff.BLColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dtCCVRToClearedRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend constructor: the DataRowBuilder comes from the owning table, and the base
        ''' constructor must run before Me.Table can be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Fills tabledtCCVRToCleared, the field every accessor of this row reads its columns
            ' from; if the table is of another type this cast throws.
            Me.tabledtCCVRToCleared = CType(Me.Table,dtCCVRToClearedDataTable)
        End Sub
        
        ''' <summary>
        ''' Month as text for this table; a DBNull cell throws StrongTypingException, so test
        ''' IsExamMonthNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExamMonth() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtCCVRToCleared.ExamMonthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExamMonth' in table 'dtCCVRToCleared' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtCCVRToCleared.ExamMonthColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer month identifier beside the text ExamMonth; the two are separate cells and are
        ''' not kept in step here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExamMonthID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtCCVRToCleared.ExamMonthIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExamMonthID' in table 'dtCCVRToCleared' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtCCVRToCleared.ExamMonthIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer day count in the ccvrcomDays column; like ClearingDays below it is stored, not
        ''' computed, so no arithmetic between the two happens in this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ccvrcomDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtCCVRToCleared.ccvrcomDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ccvrcomDays' in table 'dtCCVRToCleared' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtCCVRToCleared.ccvrcomDaysColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer day count in the ClearingDays column, read and written the same way as
        ''' ccvrcomDays: a stored 3 reads back as 3 and a DBNull cell throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearingDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtCCVRToCleared.ClearingDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClearingDays' in table 'dtCCVRToCleared' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtCCVRToCleared.ClearingDaysColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column named DataColumn5; it follows the same read and write rules as the other
        ''' text fields in this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DataColumn5() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtCCVRToCleared.DataColumn5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DataColumn5' in table 'dtCCVRToCleared' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtCCVRToCleared.DataColumn5Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when the ExamMonth text cell is DBNull; the ExamMonth getter throws in that case.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExamMonthNull() As Boolean
            Return Me.IsNull(Me.tabledtCCVRToCleared.ExamMonthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExamMonthNull()
            ' Clears ExamMonth to DBNull; ExamMonthID keeps its value.
            Me(Me.tabledtCCVRToCleared.ExamMonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExamMonthIDNull() As Boolean
            ' Reports a DBNull ExamMonthID; since that property reads as Integer, a caller summing
            ' or grouping by it must skip rows where this returns True.
            Return Me.IsNull(Me.tabledtCCVRToCleared.ExamMonthIDColumn)
        End Function
        
    End Class
    
End Class
