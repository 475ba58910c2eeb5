' Typed row classes for two tables of the dsTracking DataSet. dtBOEDutyAdviceRow pairs a null test
' with a null reset for each of its columns. dtBOEVehicleTrackingRow wraps each of its columns in
' a typed property. Every member reads or writes through the DataRow indexer, using a DataColumn
' object taken from a cached reference to the owning typed table, so that reference has to be set
' before any member runs. A getter that meets DBNull turns the cast failure into a
' StrongTypingException, so a caller should test a nullable cell first, as the Is...Null methods
' of the duty advice row allow. Every write, including writing DBNull, takes the normal DataRow
' path, so column constraints, change events and row state tracking all apply, and Option Strict
' Off lets implicit narrowing conversions compile throughout.
Option Strict Off
Option Explicit On

Partial Public Class dsTracking
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtBOEDutyAdviceRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Returns True when the F40FT cell of this row holds DBNull, so a caller can skip the
        ''' value or use a default instead of reading a typed value that would fail on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsF40FTNull() As Boolean
            ' DataRow.IsNull reads the default row version: the proposed value inside BeginEdit,
            ' otherwise the current value. A deleted row has no current value, so on such a row
            ' this throws DeletedRowInaccessibleException instead of returning False.
            Return Me.IsNull(Me.tabledtBOEDutyAdvice.F40FTColumn)
        End Function
        
        ''' <summary>
        ''' Clears F40FT by storing DBNull rather than Nothing, because DBNull is the empty marker
        ''' that IsF40FTNull and DataRow.IsNull test for.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetF40FTNull()
            ' On an attached row outside an edit, this fires ColumnChanging and ColumnChanged and
            ' moves an Unchanged row to Modified. A column whose AllowDBNull is False rejects the
            ' write with NoNullAllowedException.
            Me(Me.tabledtBOEDutyAdvice.F40FTColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Paired with SetT20FTNull: once that runs, this returns True until a non-null value is
        ''' written to the same column of this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsT20FTNull() As Boolean
            ' Looks the cell up by the DataColumn object, not by name, so renaming the column in
            ' the table schema does not break this check.
            Return Me.IsNull(Me.tabledtBOEDutyAdvice.T20FTColumn)
        End Function
        
        ''' <summary>
        ''' Clears T20FT for this row only; other rows of the same table keep their values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetT20FTNull()
            ' Inside BeginEdit, the DBNull becomes only the proposed value and constraint checks
            ' wait until EndEdit. CancelEdit discards it and leaves the earlier value in place.
            Me(Me.tabledtBOEDutyAdvice.T20FTColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests DateDocReceived. Because a Date value cannot hold DBNull, this is the only way
        ''' shown here to tell an empty date cell from a stored date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDateDocReceivedNull() As Boolean
            Return Me.IsNull(Me.tabledtBOEDutyAdvice.DateDocReceivedColumn)
        End Function
        
        ''' <summary>
        ''' Clears DateDocReceived. Worked case: a row is Unchanged with a stored date, and this
        ''' call moves it to Modified. Reading the cell with DataRowVersion.Original still returns
        ''' the earlier date until AcceptChanges runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDateDocReceivedNull()
            ' RejectChanges on the row or its table restores the date cleared here, as long as
            ' AcceptChanges has not run in between.
            Me(Me.tabledtBOEDutyAdvice.DateDocReceivedColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when Direction holds DBNull for this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDirectionNull() As Boolean
            Return Me.IsNull(Me.tabledtBOEDutyAdvice.DirectionColumn)
        End Function
        
        ''' <summary>
        ''' Clearing Direction counts as a change in the DataSet's own tracking, so
        ''' DataSet.GetChanges includes this row afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDirectionNull()
            Me(Me.tabledtBOEDutyAdvice.DirectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Only DBNull counts as null here. An empty string is a real value, so a blank JobType
        ''' makes this return False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsJobTypeNull() As Boolean
            Return Me.IsNull(Me.tabledtBOEDutyAdvice.JobTypeColumn)
        End Function
        
        ''' <summary>
        ''' Clears JobType so that IsJobTypeNull returns True. Writing an empty string instead would
        ''' leave that test returning False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetJobTypeNull()
            Me(Me.tabledtBOEDutyAdvice.JobTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when VesselName holds DBNull for this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVesselNameNull() As Boolean
            Return Me.IsNull(Me.tabledtBOEDutyAdvice.VesselNameColumn)
        End Function
        
        ''' <summary>
        ''' A DataView that filters or sorts on VesselName reacts to this change at once, so the row
        ''' can enter or leave that view as soon as the cell is cleared.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVesselNameNull()
            Me(Me.tabledtBOEDutyAdvice.VesselNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests SailingDate, which separates an absent sailing date from a stored one, since a
        ''' Date value has no null of its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSailingDateNull() As Boolean
            Return Me.IsNull(Me.tabledtBOEDutyAdvice.SailingDateColumn)
        End Function
        
        ''' <summary>
        ''' Clears SailingDate. In a DataView sorted ascending on this column, DBNull cells sort
        ''' ahead of every stored date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSailingDateNull()
            Me(Me.tabledtBOEDutyAdvice.SailingDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when HouseStatus holds DBNull for this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHouseStatusNull() As Boolean
            Return Me.IsNull(Me.tabledtBOEDutyAdvice.HouseStatusColumn)
        End Function
        
        ''' <summary>
        ''' Clears HouseStatus through the indexer, so any ColumnChanging handler on the table sees
        ''' DBNull as the proposed value and can still throw to block the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHouseStatusNull()
            Me(Me.tabledtBOEDutyAdvice.HouseStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when OffenceReason holds DBNull for this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOffenceReasonNull() As Boolean
            Return Me.IsNull(Me.tabledtBOEDutyAdvice.OffenceReasonColumn)
        End Function
        
        ''' <summary>
        ''' Clears OffenceReason. Like every setter here, it throws ReadOnlyException if the column
        ''' is marked ReadOnly and the row is already in its table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOffenceReasonNull()
            Me(Me.tabledtBOEDutyAdvice.OffenceReasonColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test CurrencyRate before using it in arithmetic, because DBNull cannot be converted to a
        ''' number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCurrencyRateNull() As Boolean
            Return Me.IsNull(Me.tabledtBOEDutyAdvice.CurrencyRateColumn)
        End Function
        
        ''' <summary>
        ''' Clears CurrencyRate. RowState moves to Modified even if the cell already held DBNull,
        ''' because DataRow records the assignment itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCurrencyRateNull()
            Me(Me.tabledtBOEDutyAdvice.CurrencyRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when FOBCurrency holds DBNull for this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFOBCurrencyNull() As Boolean
            Return Me.IsNull(Me.tabledtBOEDutyAdvice.FOBCurrencyColumn)
        End Function
        
        ''' <summary>
        ''' Clears FOBCurrency for this row. The column's DefaultValue is not applied here; the cell
        ''' stays DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFOBCurrencyNull()
            Me(Me.tabledtBOEDutyAdvice.FOBCurrencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when FOB holds DBNull for this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFOBNull() As Boolean
            Return Me.IsNull(Me.tabledtBOEDutyAdvice.FOBColumn)
        End Function
        
        ''' <summary>
        ''' Worked case: the row is Unchanged with FOB stored as 1500. After this call IsFOBNull
        ''' returns True and RowState is Modified, but the Original version still reads 1500 until
        ''' AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFOBNull()
            Me(Me.tabledtBOEDutyAdvice.FOBColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when OffenseDate holds DBNull for this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOffenseDateNull() As Boolean
            Return Me.IsNull(Me.tabledtBOEDutyAdvice.OffenseDateColumn)
        End Function
        
        ''' <summary>
        ''' Clears OffenseDate. To set a real date later, assign a Date through the row indexer;
        ''' DataRow then converts it to the column's type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOffenseDateNull()
            Me(Me.tabledtBOEDutyAdvice.OffenseDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when DutyDifference holds DBNull for this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDutyDifferenceNull() As Boolean
            Return Me.IsNull(Me.tabledtBOEDutyAdvice.DutyDifferenceColumn)
        End Function
        
        ''' <summary>
        ''' Clears DutyDifference. HasVersion(DataRowVersion.Proposed) is True after this call only
        ''' when it runs between BeginEdit and EndEdit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDutyDifferenceNull()
            Me(Me.tabledtBOEDutyAdvice.DutyDifferenceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when PenaltyRaised holds DBNull for this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPenaltyRaisedNull() As Boolean
            Return Me.IsNull(Me.tabledtBOEDutyAdvice.PenaltyRaisedColumn)
        End Function
        
        ''' <summary>
        ''' Clears PenaltyRaised, so a DataView with a RowFilter such as "PenaltyRaised IS NULL"
        ''' then includes this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPenaltyRaisedNull()
            Me(Me.tabledtBOEDutyAdvice.PenaltyRaisedColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when DutyAmount holds DBNull for this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDutyAmountNull() As Boolean
            Return Me.IsNull(Me.tabledtBOEDutyAdvice.DutyAmountColumn)
        End Function
        
        ''' <summary>
        ''' Clears DutyAmount, the last of this row's reset methods. Like the others, it changes
        ''' only the one cell and leaves the rest of the row untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDutyAmountNull()
            Me(Me.tabledtBOEDutyAdvice.DutyAmountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dtBOEVehicleTrackingRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Takes a DataRowBuilder, a type that can only be created inside DataTable row creation.
        ''' Rows of this class therefore come from their table's NewRow path, not from direct
        ''' construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor binds the row to its table, and Me.Table is only valid after it
            ' returns. That is why the cast comes after it.
            MyBase.New(rb)
            ' Caches the owning table as its typed class so each property reaches its DataColumn
            ' without a lookup by name. The cast throws InvalidCastException if the row's table is
            ' any other DataTable type.
            Me.tabledtBOEVehicleTracking = CType(Me.Table,dtBOEVehicleTrackingDataTable)
        End Sub
        
        ''' <summary>
        ''' Stamp as a Date. Assigning Nothing from VB stores 1 January 0001 (Date.MinValue) as a
        ''' real value, not DBNull; an empty cell needs Convert.DBNull written through the row
        ''' indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Stamp() As Date
            Get
                ' Only the read is wrapped, so that a DBNull cell surfaces as an exception naming
                ' this column and table rather than as a bare cast error.
                Try 
                    ' CType of DBNull to Date raises InvalidCastException, which is the one
                    ' exception this Catch handles.
                    Return CType(Me(Me.tabledtBOEVehicleTracking.StampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is kept as InnerException, so the failing
                    ' conversion can still be seen when debugging.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stamp' in table 'dtBOEVehicleTracking' is DBNull.", e)
                End Try
            End Get
            Set
                ' The write goes through the DataRow indexer, which converts the value to the
                ' column's DataType. A value that cannot be converted raises ArgumentException.
                Me(Me.tabledtBOEVehicleTracking.StampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BillOfLading as String. The getter does not return Nothing for an empty cell; it throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillOfLading() As String
            Get
                Try 
                    ' With Option Strict Off, CType of DBNull to String still fails with
                    ' InvalidCastException, so text columns throw instead of yielding an empty
                    ' string.
                    Return CType(Me(Me.tabledtBOEVehicleTracking.BillOfLadingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillOfLading' in table 'dtBOEVehicleTracking' is DBNull.", e)
                End Try
            End Get
            Set
                ' Storing an empty string writes a real value, so DataRow.IsNull reports this cell
                ' as not null afterwards.
                Me(Me.tabledtBOEVehicleTracking.BillOfLadingColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ContainerNumber as String; reading it on a deleted row throws
        ''' DeletedRowInaccessibleException before any cast is attempted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContainerNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBOEVehicleTracking.ContainerNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContainerNumber' in table 'dtBOEVehicleTracking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBOEVehicleTracking.ContainerNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ETA returns the full stored DateTime, time of day included. Worked case: a stored ETA of
        ''' 14:30 today is greater than Date.Today, so compare ETA.Date when only the day matters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ETA() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBOEVehicleTracking.ETAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ETA' in table 'dtBOEVehicleTracking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBOEVehicleTracking.ETAColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NoOfUnits is held as text, so ordering by it is by character: "10" sorts before "9".
        ''' Parse it with Integer.TryParse before comparing or adding.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NoOfUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBOEVehicleTracking.NoOfUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoOfUnits' in table 'dtBOEVehicleTracking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBOEVehicleTracking.NoOfUnitsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property keeps the column's lowercase name exactly, and the error message below
        ''' names it the same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property billofentrynumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBOEVehicleTracking.billofentrynumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message is split over two literals joined with &, which still produces
                    ' one continuous string ending in "is DBNull.".
                    Throw New Global.System.Data.StrongTypingException("The value for column 'billofentrynumber' in table 'dtBOEVehicleTracking' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBOEVehicleTracking.billofentrynumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' datedutypaid as Date; as with Stamp, assigning Nothing stores Date.MinValue rather than
        ''' clearing the cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property datedutypaid() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBOEVehicleTracking.datedutypaidColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datedutypaid' in table 'dtBOEVehicleTracking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBOEVehicleTracking.datedutypaidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' sealNumber as String; the setter stores whatever text it is given without checks here,
        ''' leaving MaxLength and constraints to the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sealNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBOEVehicleTracking.sealNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sealNumber' in table 'dtBOEVehicleTracking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBOEVehicleTracking.sealNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ClientName as String, read and written through the same cached column object as the
        ''' other properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBOEVehicleTracking.ClientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientName' in table 'dtBOEVehicleTracking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBOEVehicleTracking.ClientNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CEPSRotation as String; reading it while the cell is DBNull throws
        ''' StrongTypingException, as with every property of this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CEPSRotation() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBOEVehicleTracking.CEPSRotationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CEPSRotation' in table 'dtBOEVehicleTracking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBOEVehicleTracking.CEPSRotationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' dateEndorsed as Date; the value written is converted by the column, and a String that
        ''' cannot be parsed as a date raises ArgumentException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dateEndorsed() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBOEVehicleTracking.dateEndorsedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dateEndorsed' in table 'dtBOEVehicleTracking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBOEVehicleTracking.dateEndorsedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ShippingLinename as String; its error message is also split over two literals, which
        ''' join into one sentence.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShippingLinename() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBOEVehicleTracking.ShippingLinenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShippingLinename' in table 'dtBOEVehicleTracking' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBOEVehicleTracking.ShippingLinenameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' terminalName as String, following the same read and write path as the other text columns
        ''' of this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property terminalName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBOEVehicleTracking.terminalNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'terminalName' in table 'dtBOEVehicleTracking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBOEVehicleTracking.terminalNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' rotationdate as Date; it can be compared directly with dateEndorsed or ETA, since all
        ''' three come back as Date values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property rotationdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBOEVehicleTracking.rotationdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rotationdate' in table 'dtBOEVehicleTracking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBOEVehicleTracking.rotationdateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BOERemarks as String; text of any length passes this property, and the column's
        ''' MaxLength, if set, decides what is accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOERemarks() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBOEVehicleTracking.BOERemarksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOERemarks' in table 'dtBOEVehicleTracking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBOEVehicleTracking.BOERemarksColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TrackingStatus as String; the stored text is returned exactly as written, with no case
        ''' or whitespace normalisation here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrackingStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBOEVehicleTracking.TrackingStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrackingStatus' in table 'dtBOEVehicleTracking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBOEVehicleTracking.TrackingStatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' housebilloflading as String, kept separate from BillOfLading and backed by its own
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property housebilloflading() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBOEVehicleTracking.housebillofladingColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Split literal again; the two parts join into one message naming the column
                    ' and the table.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'housebilloflading' in table 'dtBOEVehicleTracking' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBOEVehicleTracking.housebillofladingColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ContainerMix as String; like the other text properties, it throws on DBNull rather than
        ''' returning an empty value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContainerMix() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBOEVehicleTracking.ContainerMixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContainerMix' in table 'dtBOEVehicleTracking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBOEVehicleTracking.ContainerMixColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Description as String. This property hides no DataRow member, since DataRow has no
        ''' Description member of its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBOEVehicleTracking.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'dtBOEVehicleTracking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBOEVehicleTracking.DescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OfficeTrackingNo is held as String, so leading zeros in stored values are kept exactly
        ''' as written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OfficeTrackingNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBOEVehicleTracking.OfficeTrackingNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OfficeTrackingNo' in table 'dtBOEVehicleTracking' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBOEVehicleTracking.OfficeTrackingNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DutyAdviceDate as Date; reading it when empty throws, so test the cell with
        ''' DataRow.IsNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DutyAdviceDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBOEVehicleTracking.DutyAdviceDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DutyAdviceDate' in table 'dtBOEVehicleTracking' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBOEVehicleTracking.DutyAdviceDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TUEs is held as text, so adding two values with + joins them: "2" + "3" gives "23".
        ''' Convert each value to a number before summing across rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TUEs() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBOEVehicleTracking.TUEsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TUEs' in table 'dtBOEVehicleTracking' is DBNull.", e)
                End Try
            End Get
            Set
                ' Like every setter in this class, this one writes straight through the indexer
                ' and fires the table's ColumnChanging and ColumnChanged events for this column.
                Me(Me.tabledtBOEVehicleTracking.TUEsColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
