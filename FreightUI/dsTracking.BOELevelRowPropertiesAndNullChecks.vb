' Gives each dtBOELevel row typed read and write access to its cells, plus a way to test and clear
' nullable cells. Each property reads the cell through the row indexer, keyed by the DataColumn
' object held by the table, and converts the boxed Object to Decimal, String, Date or Integer. A
' read of a cell holding DBNull fails that conversion, and the getter rethrows it as a
' StrongTypingException naming the column and the table. The Is...Null and Set...Null pairs test
' or store DBNull through the same table columns. Callers therefore check a nullable column before
' any typed read of it, because no getter here returns a fallback value.
Option Strict Off
Option Explicit On

Partial Public Class dsTracking
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtBOELevelRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Decimal amount cell. For example, a cell holding a boxed 1250.75 reads back as 1250.75,
        ''' but a cell still at DBNull makes the getter throw instead of returning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DutyAmount() As Decimal
            Get
                ' Only the read and the conversion sit inside the Try. An exception raised by the
                ' indexer itself, such as reading a row already marked Deleted, passes through
                ' unchanged and is not reworded.
                Try 
                    ' The indexer returns the current version of the cell as Object. CType then
                    ' converts it, and a DBNull value cannot become a Decimal, which raises the
                    ' InvalidCastException caught below.
                    Return CType(Me(Me.tabledtBOELevel.DutyAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The caught exception becomes the InnerException, so the conversion detail is
                    ' kept while the message names the column and the table.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DutyAmount' in table 'dtBOELevel' is DBNull.", e)
                End Try
            End Get
            Set
                ' The row indexer converts the boxed value to the column's DataType and applies
                ' the table's constraints. It also raises the table's column-change events and
                ' moves an Unchanged row to Modified. Storing 0D is a real value, not DBNull, so
                ' later reads return 0.
                Me(Me.tabledtBOELevel.DutyAmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String cell. An empty string and DBNull are different states here: a stored "" reads
        ''' back as "", while a DBNull cell throws on read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DeptName() As String
            Get
                ' The same guarded read is used for every typed property in this class, so the
                ' failure mode is identical whatever the column's type.
                Try 
                    ' CType from Object to String accepts a stored String as is, but DBNull has no
                    ' String conversion and raises InvalidCastException.
                    Return CType(Me(Me.tabledtBOELevel.DeptNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeptName' in table 'dtBOELevel' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value is stored through the indexer, so the column's own rules, such as a
                ' length limit or a ban on DBNull, are checked at assignment time rather than
                ' later.
                Me(Me.tabledtBOELevel.DeptNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String cell read and written through the ReferenceNumberColumn held by the table. Its
        ''' read throws on DBNull just like the other typed accessors.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReferenceNumber() As String
            Get
                Try 
                    ' There is no fallback branch, so code that shows this value for a row that
                    ' may lack it must test the cell before reading.
                    Return CType(Me(Me.tabledtBOELevel.ReferenceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReferenceNumber' in table 'dtBOELevel' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assignment replaces the current value. The row's original version still holds
                ' the earlier value until AcceptChanges is called on the row or its table.
                Me(Me.tabledtBOELevel.ReferenceNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' fshippingagentname is a String cell, used under that name exactly as it appears in the
        ''' table's column set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fshippingagentname() As String
            Get
                Try 
                    ' A DBNull cell ends in the StrongTypingException below. Any other stored
                    ' String is returned without trimming or other change.
                    Return CType(Me(Me.tabledtBOELevel.fshippingagentnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fshippingagentname' in table 'dtBOELevel' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter assigns whatever String it is given and does not check its content.
                Me(Me.tabledtBOELevel.fshippingagentnameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date cell. A DBNull value throws rather than reading as Date.MinValue, so code that
        ''' sorts or compares these dates must handle the missing case first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property masterStamp() As Date
            Get
                Try 
                    ' CType unboxes a stored DateTime directly, and the conversion step is where
                    ' DBNull fails.
                    Return CType(Me(Me.tabledtBOELevel.masterStampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'masterStamp' in table 'dtBOELevel' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Date is stored as given, time of day included, so two values on the same day
                ' but with different times stay unequal.
                Me(Me.tabledtBOELevel.masterStampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' idfdatesubmitted is a Date cell and follows the same pattern: a direct unbox on read,
        ''' and StrongTypingException when the cell is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idfdatesubmitted() As Date
            Get
                Try 
                    ' This read can fail on rows that never had this date filled in, because the
                    ' getter offers no other outcome than the value or the exception.
                    Return CType(Me(Me.tabledtBOELevel.idfdatesubmittedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idfdatesubmitted' in table 'dtBOELevel' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing a Date here cannot store DBNull, because a Date always carries a value.
                Me(Me.tabledtBOELevel.idfdatesubmittedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CCVRDate is a Date cell read and written through the CCVRDateColumn object held by the
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CCVRDate() As Date
            Get
                Try 
                    ' A stored DateTime converts directly, and a DBNull value reaches the Catch
                    ' below.
                    Return CType(Me(Me.tabledtBOELevel.CCVRDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CCVRDate' in table 'dtBOELevel' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the indexer raises the table's column-change events, so
                ' handlers attached to the table see this update.
                Me(Me.tabledtBOELevel.CCVRDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' datedelivered is a Date cell. Reading it on a row whose delivery date is still DBNull
        ''' throws, so it suits rows where the value is known to be present.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property datedelivered() As Date
            Get
                Try 
                    ' The conversion happens on every read; nothing is cached, so a later change
                    ' to the cell shows up on the next read.
                    Return CType(Me(Me.tabledtBOELevel.datedeliveredColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datedelivered' in table 'dtBOELevel' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting a date here leaves any DBNull-testing logic elsewhere seeing the cell as
                ' filled from then on.
                Me(Me.tabledtBOELevel.datedeliveredColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer count cell. For example, a stored 3 reads back as 3, and a DBNull count throws
        ''' instead of reading as 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Twenty() As Integer
            Get
                Try 
                    ' CType from Object to Integer unboxes the stored number, and DBNull cannot
                    ' convert, which leads to the StrongTypingException.
                    Return CType(Me(Me.tabledtBOELevel.TwentyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Twenty' in table 'dtBOELevel' is DBNull.", e)
                End Try
            End Get
            Set
                ' The indexer converts the boxed Integer to the column's DataType. A value that
                ' cannot be converted makes the assignment fail and leaves the cell unchanged.
                Me(Me.tabledtBOELevel.TwentyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Forty is an Integer cell with the same read and write rules as Twenty, through its own
        ''' FortyColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Forty() As Integer
            Get
                Try 
                    ' As with the other counts, there is no default to fall back on, so an empty
                    ' cell surfaces as an exception at this line's conversion.
                    Return CType(Me(Me.tabledtBOELevel.FortyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forty' in table 'dtBOELevel' is DBNull.", e)
                End Try
            End Get
            Set
                ' Negative numbers are not rejected here; any range limit would have to come from
                ' the column or the table.
                Me(Me.tabledtBOELevel.FortyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' LCL is an Integer cell read and written through LCLColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCL() As Integer
            Get
                Try 
                    ' The unboxing conversion fails only for values that cannot become an Integer,
                    ' and DBNull is the case the message below reports.
                    Return CType(Me(Me.tabledtBOELevel.LCLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LCL' in table 'dtBOELevel' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the count through the indexer, which changes the row's state and raises
                ' the table's change events.
                Me(Me.tabledtBOELevel.LCLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Staff is a String cell that is read strictly: a DBNull value throws, and any stored
        ''' String, including an empty one, is returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Staff() As String
            Get
                Try 
                    ' The read takes the current version of the cell, so an uncommitted edit made
                    ' earlier in the same session is what comes back.
                    Return CType(Me(Me.tabledtBOELevel.StaffColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Staff' in table 'dtBOELevel' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a String replaces the current version of the cell; the previous
                ' committed value stays reachable through the row's original version until changes
                ' are accepted.
                Me(Me.tabledtBOELevel.StaffColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CAR_LCL is an Integer cell, used under that name as it stands, with the same DBNull
        ''' handling as the other counts.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CAR_LCL() As Integer
            Get
                Try 
                    ' The conversion is the only step inside the Try that can raise
                    ' InvalidCastException, so the message below always refers to this column.
                    Return CType(Me(Me.tabledtBOELevel.CAR_LCLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAR_LCL' in table 'dtBOELevel' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes the Integer through CAR_LCLColumn and is subject to the column's
                ' constraints.
                Me(Me.tabledtBOELevel.CAR_LCLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GrossWeight is a Decimal cell. Decimal keeps fractional weights such as 18500.25 exactly
        ''' instead of rounding them through binary floating point.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossWeight() As Decimal
            Get
                Try 
                    ' A DBNull weight makes this conversion throw; code that adds weights across
                    ' rows must skip or test empty cells first, or the whole total fails.
                    Return CType(Me(Me.tabledtBOELevel.GrossWeightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrossWeight' in table 'dtBOELevel' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the Decimal as given; no unit conversion or rounding happens here.
                Me(Me.tabledtBOELevel.GrossWeightColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ContainerStatus is a String cell with strict reads: DBNull throws, and any stored text
        ''' is returned as is.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContainerStatus() As String
            Get
                Try 
                    ' This getter does not check the text against any list of allowed statuses; it
                    ' returns whatever string the cell holds.
                    Return CType(Me(Me.tabledtBOELevel.ContainerStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContainerStatus' in table 'dtBOELevel' is DBNull.", e)
                End Try
            End Get
            Set
                ' Any String may be assigned. Restricting it to known statuses would need to
                ' happen before this setter is called.
                Me(Me.tabledtBOELevel.ContainerStatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reports whether the Stamp cell holds DBNull. Callers use it to decide whether a typed
        ''' read of that column is safe to attempt.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStampNull() As Boolean
            ' DataRow.IsNull with a DataColumn checks the current version of the cell. For
            ' example, after SetStampNull it returns True until a value is assigned again.
            Return Me.IsNull(Me.tabledtBOELevel.StampColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStampNull()
            ' Convert.DBNull is the DBNull.Value singleton. Storing it goes through the same
            ' indexer, so a column that disallows DBNull rejects it with a NoNullAllowedException.
            Me(Me.tabledtBOELevel.StampColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBillOfLadingNull() As Boolean
            ' True when BillOfLading holds DBNull, including a row that never received a value
            ' when its column default is DBNull.
            Return Me.IsNull(Me.tabledtBOELevel.BillOfLadingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBillOfLadingNull()
            ' Clears BillOfLading to DBNull and marks an Unchanged row as Modified, just like any
            ' other assignment.
            Me(Me.tabledtBOELevel.BillOfLadingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsContainerNumberNull() As Boolean
            ' A container number stored as an empty string is not DBNull, so this returns False
            ' for it.
            Return Me.IsNull(Me.tabledtBOELevel.ContainerNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetContainerNumberNull()
            ' After this call IsContainerNumberNull returns True for the row's current version.
            Me(Me.tabledtBOELevel.ContainerNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsETANull() As Boolean
            ' Tests ETA for DBNull. A date column has no other way to express an unknown ETA,
            ' which makes this check the guard before any Date read.
            Return Me.IsNull(Me.tabledtBOELevel.ETAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetETANull()
            ' Stores DBNull in ETA, the only way to mark the date unknown again once it has been
            ' set.
            Me(Me.tabledtBOELevel.ETAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNoOfUnitsNull() As Boolean
            ' True when NoOfUnits is DBNull. A stored 0 is a real value and returns False.
            Return Me.IsNull(Me.tabledtBOELevel.NoOfUnitsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNoOfUnitsNull()
            ' Resets NoOfUnits to DBNull, distinct from setting it to zero.
            Me(Me.tabledtBOELevel.NoOfUnitsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsbillofentrynumberNull() As Boolean
            ' Checks billofentrynumber, using that column name exactly as it stands.
            Return Me.IsNull(Me.tabledtBOELevel.billofentrynumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetbillofentrynumberNull()
            ' Stores DBNull in billofentrynumber through the indexer, so table change events fire
            ' as for a normal edit.
            Me(Me.tabledtBOELevel.billofentrynumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdatedutypaidNull() As Boolean
            ' True when datedutypaid holds DBNull, which is how an unset payment date is
            ' represented in this row.
            Return Me.IsNull(Me.tabledtBOELevel.datedutypaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdatedutypaidNull()
            ' Clears datedutypaid to DBNull, after which the null test above returns True.
            Me(Me.tabledtBOELevel.datedutypaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssealNumberNull() As Boolean
            ' Tests sealNumber for DBNull; an empty string stored there counts as present.
            Return Me.IsNull(Me.tabledtBOELevel.sealNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsealNumberNull()
            ' Stores DBNull in sealNumber, which is subject to the column's AllowDBNull rule.
            Me(Me.tabledtBOELevel.sealNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsClientNameNull() As Boolean
            ' True when ClientName is DBNull, so display code can show a placeholder instead of
            ' failing on a typed read.
            Return Me.IsNull(Me.tabledtBOELevel.ClientNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetClientNameNull()
            ' Resets ClientName to DBNull in the current version, keeping the original version
            ' until changes are accepted.
            Me(Me.tabledtBOELevel.ClientNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCEPSRotationNull() As Boolean
            ' Tests CEPSRotation, using the name as it stands.
            Return Me.IsNull(Me.tabledtBOELevel.CEPSRotationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCEPSRotationNull()
            ' Sets CEPSRotation to DBNull through the same indexer path as every other write in
            ' this class.
            Me(Me.tabledtBOELevel.CEPSRotationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdateEndorsedNull() As Boolean
            ' True when dateEndorsed is DBNull, the only representation this class offers for an
            ' endorsement date that has not been recorded.
            Return Me.IsNull(Me.tabledtBOELevel.dateEndorsedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdateEndorsedNull()
            ' Clears dateEndorsed so later null tests report it missing.
            Me(Me.tabledtBOELevel.dateEndorsedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShippingLinenameNull() As Boolean
            ' Tests ShippingLinename for DBNull on the current version of the row.
            Return Me.IsNull(Me.tabledtBOELevel.ShippingLinenameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShippingLinenameNull()
            ' Stores DBNull in ShippingLinename and raises the table's column-change events.
            Me(Me.tabledtBOELevel.ShippingLinenameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsterminalNameNull() As Boolean
            ' True when terminalName is DBNull; the test does not trim or inspect string content.
            Return Me.IsNull(Me.tabledtBOELevel.terminalNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetterminalNameNull()
            ' Resets terminalName to DBNull.
            Me(Me.tabledtBOELevel.terminalNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsrotationdateNull() As Boolean
            ' Checks rotationdate for DBNull before a caller converts it to a Date.
            Return Me.IsNull(Me.tabledtBOELevel.rotationdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetrotationdateNull()
            ' Marks rotationdate unknown by storing DBNull.
            Me(Me.tabledtBOELevel.rotationdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBOERemarksNull() As Boolean
            ' True when BOERemarks is DBNull; a row with blank remarks stored as "" returns False.
            Return Me.IsNull(Me.tabledtBOELevel.BOERemarksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBOERemarksNull()
            ' Clears BOERemarks to DBNull instead of an empty string, which keeps "no remarks"
            ' distinct from blank remarks.
            Me(Me.tabledtBOELevel.BOERemarksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTrackingStatusNull() As Boolean
            ' Tests TrackingStatus for DBNull.
            Return Me.IsNull(Me.tabledtBOELevel.TrackingStatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTrackingStatusNull()
            ' Stores DBNull in TrackingStatus through the row indexer.
            Me(Me.tabledtBOELevel.TrackingStatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IshousebillofladingNull() As Boolean
            ' Tests housebilloflading, using the name exactly as given.
            Return Me.IsNull(Me.tabledtBOELevel.housebillofladingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SethousebillofladingNull()
            ' Clears housebilloflading to DBNull.
            Me(Me.tabledtBOELevel.housebillofladingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsContainerMixNull() As Boolean
            ' True when ContainerMix holds DBNull.
            Return Me.IsNull(Me.tabledtBOELevel.ContainerMixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetContainerMixNull()
            ' Resets ContainerMix to DBNull, subject to the column's rule on DBNull.
            Me(Me.tabledtBOELevel.ContainerMixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDescriptionNull() As Boolean
            ' Tests Description for DBNull on the current version of the row.
            Return Me.IsNull(Me.tabledtBOELevel.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDescriptionNull()
            ' Clears Description to DBNull.
            Me(Me.tabledtBOELevel.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOfficeTrackingNoNull() As Boolean
            ' True when OfficeTrackingNo is DBNull.
            Return Me.IsNull(Me.tabledtBOELevel.OfficeTrackingNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOfficeTrackingNoNull()
            ' Stores DBNull in OfficeTrackingNo.
            Me(Me.tabledtBOELevel.OfficeTrackingNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDutyAdviceDateNull() As Boolean
            ' Checks DutyAdviceDate for DBNull before any Date conversion of it.
            Return Me.IsNull(Me.tabledtBOELevel.DutyAdviceDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDutyAdviceDateNull()
            ' Marks DutyAdviceDate unknown by storing DBNull.
            Me(Me.tabledtBOELevel.DutyAdviceDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTUEsNull() As Boolean
            ' True when TUEs is DBNull; a stored 0 counts as a value.
            Return Me.IsNull(Me.tabledtBOELevel.TUEsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTUEsNull()
            ' Resets TUEs to DBNull, which differs from storing zero.
            Me(Me.tabledtBOELevel.TUEsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsF40FTNull() As Boolean
            ' Tests F40FT, using the name as it stands.
            Return Me.IsNull(Me.tabledtBOELevel.F40FTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetF40FTNull()
            ' Clears F40FT to DBNull.
            Me(Me.tabledtBOELevel.F40FTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsT20FTNull() As Boolean
            ' Tests T20FT, using the name as it stands.
            Return Me.IsNull(Me.tabledtBOELevel.T20FTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetT20FTNull()
            ' Clears T20FT to DBNull.
            Me(Me.tabledtBOELevel.T20FTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDateDocReceivedNull() As Boolean
            ' True when DateDocReceived is DBNull.
            Return Me.IsNull(Me.tabledtBOELevel.DateDocReceivedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDateDocReceivedNull()
            ' Stores DBNull in DateDocReceived, after which its null test returns True.
            Me(Me.tabledtBOELevel.DateDocReceivedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDirectionNull() As Boolean
            ' Tests Direction for DBNull.
            Return Me.IsNull(Me.tabledtBOELevel.DirectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDirectionNull()
            ' Clears Direction to DBNull through the indexer.
            Me(Me.tabledtBOELevel.DirectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsJobTypeNull() As Boolean
            ' Tests JobType for DBNull on the current version.
            Return Me.IsNull(Me.tabledtBOELevel.JobTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetJobTypeNull()
            ' Resets JobType to DBNull. As with every Set...Null here, the change is part of the
            ' row's pending edits until the table accepts or rejects them.
            Me(Me.tabledtBOELevel.JobTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
