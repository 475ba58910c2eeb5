' Typed row classes inside the dsManagement DataSet give named, typed access to the cells of
' per-department monthly and quarterly total tables. Each row class holds a reference to its
' owning typed table and reads and writes cells through that table's column objects. A typed
' getter turns a DBNull cell into a StrongTypingException instead of returning a default value.
' The Is...Null functions test a cell for DBNull and the Set...Null subs clear it, so callers
' should test with Is...Null before reading a typed property. The ADO.NET row-builder mechanism
' sets Me.Table before each constructor body runs, which lets the constructors cache the typed
' table.
Partial Public Class dsManagement
    Inherits DataSet

    Partial Public Class dtDeptByQuarterTotalRow
        Inherits DataRow

        ''' <summary>
        ''' Writes DBNull.Value (the value Convert.DBNull holds) into the QuarterName cell. As with
        ''' any DataRow edit, an Unchanged row becomes Modified.
        ''' </summary>
        Public Sub SetQuarterNameNull()
            Me(Me.tabledtDeptByQuarterTotal.QuarterNameColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' DataRow.IsNull with the column object is True only for a DBNull cell, so a CARS cell
        ''' holding 0 reports False here.
        ''' </summary>
        Public Function IsCARSNull() As Boolean
            Return Me.IsNull(Me.tabledtDeptByQuarterTotal.CARSColumn)
        End Function

        ''' <summary>
        ''' Clearing goes through DBNull because a typed Integer value cannot express "no value". A
        ''' later IsCARSNull call on the same row returns True.
        ''' </summary>
        Public Sub SetCARSNull()
            Me(Me.tabledtDeptByQuarterTotal.CARSColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same test as IsCARSNull, applied to the LCL column. Each Is/Set pair in this class
        ''' touches only its own column.
        ''' </summary>
        Public Function IsLCLNull() As Boolean
            Return Me.IsNull(Me.tabledtDeptByQuarterTotal.LCLColumn)
        End Function

        Public Sub SetLCLNull()
            Me(Me.tabledtDeptByQuarterTotal.LCLColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Vessel can be tested and cleared independently of the count columns, so one null cell
        ''' does not affect the others.
        ''' </summary>
        Public Function IsVesselNull() As Boolean
            Return Me.IsNull(Me.tabledtDeptByQuarterTotal.VesselColumn)
        End Function

        Public Sub SetVesselNull()
            Me(Me.tabledtDeptByQuarterTotal.VesselColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Check this before reading an AirFreight value through a typed getter, which fails on a
        ''' DBNull cell.
        ''' </summary>
        Public Function IsAirFreightNull() As Boolean
            Return Me.IsNull(Me.tabledtDeptByQuarterTotal.AirFreightColumn)
        End Function

        Public Sub SetAirFreightNull()
            Me(Me.tabledtDeptByQuarterTotal.AirFreightColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' PickUp null test, resolved through the cached table's PickUpColumn rather than by column
        ''' name.
        ''' </summary>
        Public Function IsPickUpNull() As Boolean
            Return Me.IsNull(Me.tabledtDeptByQuarterTotal.PickUpColumn)
        End Function

        Public Sub SetPickUpNull()
            Me(Me.tabledtDeptByQuarterTotal.PickUpColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The Old-prefixed columns use the same test/clear pattern as the current-period columns.
        ''' OldTUEs is kept separately from TUEs.
        ''' </summary>
        Public Function IsOldTUEsNull() As Boolean
            Return Me.IsNull(Me.tabledtDeptByQuarterTotal.OldTUEsColumn)
        End Function

        Public Sub SetOldTUEsNull()
            Me(Me.tabledtDeptByQuarterTotal.OldTUEsColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' OldF40FT null test. It is independent of whether the current F40FT cell is null.
        ''' </summary>
        Public Function IsOldF40FTNull() As Boolean
            Return Me.IsNull(Me.tabledtDeptByQuarterTotal.OldF40FTColumn)
        End Function

        Public Sub SetOldF40FTNull()
            Me(Me.tabledtDeptByQuarterTotal.OldF40FTColumn) = System.Convert.DBNull
        End Sub

        Public Function IsOldT20FTNull() As Boolean
            Return Me.IsNull(Me.tabledtDeptByQuarterTotal.OldT20FTColumn)
        End Function

        Public Sub SetOldT20FTNull()
            Me(Me.tabledtDeptByQuarterTotal.OldT20FTColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' OldCARS can be DBNull while CARS holds a number. Each column is checked on its own.
        ''' </summary>
        Public Function IsOldCARSNull() As Boolean
            Return Me.IsNull(Me.tabledtDeptByQuarterTotal.OldCARSColumn)
        End Function

        Public Sub SetOldCARSNull()
            Me(Me.tabledtDeptByQuarterTotal.OldCARSColumn) = System.Convert.DBNull
        End Sub

        Public Function IsOldLCLNull() As Boolean
            Return Me.IsNull(Me.tabledtDeptByQuarterTotal.OldLCLColumn)
        End Function

        ''' <summary>
        ''' Last clearing sub for the quarter row. It writes DBNull only to OldLCL and leaves every
        ''' other cell untouched.
        ''' </summary>
        Public Sub SetOldLCLNull()
            Me(Me.tabledtDeptByQuarterTotal.OldLCLColumn) = System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Row type for dtDeptByMonthTotalDataTable. Each column gets a typed property plus an
    ''' Is...Null/Set...Null pair, and all of them go through one cached table reference.
    ''' </summary>
    Public Class dtDeptByMonthTotalRow
        Inherits DataRow

        ''' <summary>
        ''' Assigned once in the constructor and read by every accessor below. It is the same object
        ''' as Me.Table, typed so its column properties can be used.
        ''' </summary>
        Private tabledtDeptByMonthTotal As dtDeptByMonthTotalDataTable

        ''' <summary>
        ''' Declared Friend, so only code in this assembly can build rows. The DataRowBuilder
        ''' carries the owning table, and Me.Table is set once MyBase.New returns.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast throws InvalidCastException if the owning table is not a
            ' dtDeptByMonthTotalDataTable, which ties this row type to that table.
            Me.tabledtDeptByMonthTotal = CType(Me.Table, dtDeptByMonthTotalDataTable)
        End Sub

        ''' <summary>
        ''' Read path: indexer lookup by column object, then a CType to String. A DBNull cell fails
        ''' the CType, so callers must check IsClientNameNull first.
        ''' </summary>
        Public Property ClientName() As String
            Get
                Try
                    Return CType(Me(Me.tabledtDeptByMonthTotal.ClientNameColumn), String)
                Catch e As InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception. The
                    ' message names both column and table, so a log shows which cell was empty.
                    Throw New StrongTypingException("The value for column 'ClientName' in table 'dtDeptByMonthTotal' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Values pass through the DataColumn, so its type and constraint rules apply on
                ' assignment. Use SetClientNameNull to clear the cell.
                Me(Me.tabledtDeptByMonthTotal.ClientNameColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' An Integer cell that is DBNull has no Integer form, so reading it throws rather than
        ''' yielding 0. For example, after SetF40FTNull, IsF40FTNull returns True and F40FT throws;
        ''' after F40FT = 3, IsF40FTNull returns False and F40FT returns 3.
        ''' </summary>
        Public Property F40FT() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtDeptByMonthTotal.F40FTColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'F40FT' in table 'dtDeptByMonthTotal' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtDeptByMonthTotal.F40FTColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same read/write pattern as F40FT, applied to the T20FT column.
        ''' </summary>
        Public Property T20FT() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtDeptByMonthTotal.T20FTColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'T20FT' in table 'dtDeptByMonthTotal' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtDeptByMonthTotal.T20FTColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' TUEs is stored as its own column and is not computed from F40FT or T20FT here. Setting
        ''' the container counts leaves TUEs unchanged.
        ''' </summary>
        Public Property TUEs() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtDeptByMonthTotal.TUEsColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TUEs' in table 'dtDeptByMonthTotal' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtDeptByMonthTotal.TUEsColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' MonthCleared is a String on this row, so any month formatting is whatever text was
        ''' stored. A DBNull cell still throws on read.
        ''' </summary>
        Public Property MonthCleared() As String
            Get
                Try
                    Return CType(Me(Me.tabledtDeptByMonthTotal.MonthClearedColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MonthCleared' in table 'dtDeptByMonthTotal' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtDeptByMonthTotal.MonthClearedColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CARS getter and setter. A DBNull cell throws StrongTypingException, so test IsCARSNull
        ''' first.
        ''' </summary>
        Public Property CARS() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtDeptByMonthTotal.CARSColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CARS' in table 'dtDeptByMonthTotal' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtDeptByMonthTotal.CARSColumn) = value
            End Set
        End Property

        Public Property LCL() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtDeptByMonthTotal.LCLColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LCL' in table 'dtDeptByMonthTotal' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtDeptByMonthTotal.LCLColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Vessel is typed String in this table, unlike the Integer count columns. It is read as
        ''' text and throws only when the cell is DBNull.
        ''' </summary>
        Public Property Vessel() As String
            Get
                Try
                    Return CType(Me(Me.tabledtDeptByMonthTotal.VesselColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Vessel' in table 'dtDeptByMonthTotal' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtDeptByMonthTotal.VesselColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' AirFreight read/write. Writing 0 is a real value and differs from SetAirFreightNull.
        ''' </summary>
        Public Property AirFreight() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtDeptByMonthTotal.AirFreightColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'AirFreight' in table 'dtDeptByMonthTotal' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtDeptByMonthTotal.AirFreightColumn) = value
            End Set
        End Property

        Public Property PickUp() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtDeptByMonthTotal.PickUpColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PickUp' in table 'dtDeptByMonthTotal' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtDeptByMonthTotal.PickUpColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns True only for DBNull. An empty string stored through ClientName is not reported
        ''' as null.
        ''' </summary>
        Public Function IsClientNameNull() As Boolean
            Return Me.IsNull(Me.tabledtDeptByMonthTotal.ClientNameColumn)
        End Function

        Public Sub SetClientNameNull()
            Me(Me.tabledtDeptByMonthTotal.ClientNameColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for the F40FT getter. A caller summing counts can treat a True result as zero
        ''' without triggering the exception.
        ''' </summary>
        Public Function IsF40FTNull() As Boolean
            Return Me.IsNull(Me.tabledtDeptByMonthTotal.F40FTColumn)
        End Function

        Public Sub SetF40FTNull()
            Me(Me.tabledtDeptByMonthTotal.F40FTColumn) = System.Convert.DBNull
        End Sub

        Public Function IsT20FTNull() As Boolean
            Return Me.IsNull(Me.tabledtDeptByMonthTotal.T20FTColumn)
        End Function

        Public Sub SetT20FTNull()
            Me(Me.tabledtDeptByMonthTotal.T20FTColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Guard for TUEs, independent of the F40FT and T20FT cells.
        ''' </summary>
        Public Function IsTUEsNull() As Boolean
            Return Me.IsNull(Me.tabledtDeptByMonthTotal.TUEsColumn)
        End Function

        Public Sub SetTUEsNull()
            Me(Me.tabledtDeptByMonthTotal.TUEsColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Lets callers group or label rows without tripping the exception on a month-less row.
        ''' </summary>
        Public Function IsMonthClearedNull() As Boolean
            Return Me.IsNull(Me.tabledtDeptByMonthTotal.MonthClearedColumn)
        End Function

        Public Sub SetMonthClearedNull()
            Me(Me.tabledtDeptByMonthTotal.MonthClearedColumn) = System.Convert.DBNull
        End Sub

        Public Function IsCARSNull() As Boolean
            Return Me.IsNull(Me.tabledtDeptByMonthTotal.CARSColumn)
        End Function

        ''' <summary>
        ''' After this call, reading CARS throws until a new Integer is assigned.
        ''' </summary>
        Public Sub SetCARSNull()
            Me(Me.tabledtDeptByMonthTotal.CARSColumn) = System.Convert.DBNull
        End Sub

        Public Function IsLCLNull() As Boolean
            Return Me.IsNull(Me.tabledtDeptByMonthTotal.LCLColumn)
        End Function

        Public Sub SetLCLNull()
            Me(Me.tabledtDeptByMonthTotal.LCLColumn) = System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Vessel null test. It is separate from the String value, so an empty Vessel string still
        ''' returns False.
        ''' </summary>
        Public Function IsVesselNull() As Boolean
            Return Me.IsNull(Me.tabledtDeptByMonthTotal.VesselColumn)
        End Function

        Public Sub SetVesselNull()
            Me(Me.tabledtDeptByMonthTotal.VesselColumn) = System.Convert.DBNull
        End Sub

        Public Function IsAirFreightNull() As Boolean
            Return Me.IsNull(Me.tabledtDeptByMonthTotal.AirFreightColumn)
        End Function

        Public Sub SetAirFreightNull()
            Me(Me.tabledtDeptByMonthTotal.AirFreightColumn) = System.Convert.DBNull
        End Sub

        Public Function IsPickUpNull() As Boolean
            Return Me.IsNull(Me.tabledtDeptByMonthTotal.PickUpColumn)
        End Function

        ''' <summary>
        ''' Last clearing sub for the month row. It writes DBNull only to PickUp and leaves every
        ''' other cell untouched.
        ''' </summary>
        Public Sub SetPickUpNull()
            Me(Me.tabledtDeptByMonthTotal.PickUpColumn) = System.Convert.DBNull
        End Sub
    End Class

    Partial Public Class dtDeptByMonthTotal1Row
        Inherits DataRow

        ''' <summary>
        ''' Same construction as dtDeptByMonthTotalRow, but bound to dtDeptByMonthTotal1DataTable.
        ''' Rows of the two tables are not interchangeable.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast fails with InvalidCastException for any other table type. The cached
            ' reference serves every accessor below.
            Me.tabledtDeptByMonthTotal1 = CType(Me.Table, dtDeptByMonthTotal1DataTable)
        End Sub

        Public Property ClientName() As String
            Get
                Try
                    ' Same DBNull-to-StrongTypingException conversion as the other table. The
                    ' message names dtDeptByMonthTotal1, so errors from the two tables can be told
                    ' apart.
                    Return CType(Me(Me.tabledtDeptByMonthTotal1.ClientNameColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ClientName' in table 'dtDeptByMonthTotal1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtDeptByMonthTotal1.ClientNameColumn) = value
            End Set
        End Property

        Public Property F40FT() As Integer
            Get
                Try
                    ' Integer read of F40FT. DBNull raises StrongTypingException rather than
                    ' returning 0.
                    Return CType(Me(Me.tabledtDeptByMonthTotal1.F40FTColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'F40FT' in table 'dtDeptByMonthTotal1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtDeptByMonthTotal1.F40FTColumn) = value
            End Set
        End Property

        Public Property T20FT() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtDeptByMonthTotal1.T20FTColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'T20FT' in table 'dtDeptByMonthTotal1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtDeptByMonthTotal1.T20FTColumn) = value
            End Set
        End Property

        Public Property TUEs() As Integer
            Get
                Try
                    ' TUEs here is also a separate stored cell. Assigning F40FT or T20FT does not
                    ' change it.
                    Return CType(Me(Me.tabledtDeptByMonthTotal1.TUEsColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TUEs' in table 'dtDeptByMonthTotal1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtDeptByMonthTotal1.TUEsColumn) = value
            End Set
        End Property

        Public Property MonthCleared() As String
            Get
                Try
                    ' MonthCleared is read back as the stored String, with no parsing into a date
                    ' or month number.
                    Return CType(Me(Me.tabledtDeptByMonthTotal1.MonthClearedColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'MonthCleared' in table 'dtDeptByMonthTotal1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabledtDeptByMonthTotal1.MonthClearedColumn) = value
            End Set
        End Property

        Public Property CARS() As Integer
            Get
                Try
                    Return CType(Me(Me.tabledtDeptByMonthTotal1.CARSColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CARS' in table 'dtDeptByMonthTotal1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtDeptByMonthTotal1.CARSColumn) = value
            End Set
        End Property

        Public Property LCL() As Integer
            Get
                Try
                    ' LCL read for this table. The column object comes from dtDeptByMonthTotal1,
                    ' so it always indexes this row's own table.
                    Return CType(Me(Me.tabledtDeptByMonthTotal1.LCLColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LCL' in table 'dtDeptByMonthTotal1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabledtDeptByMonthTotal1.LCLColumn) = value
            End Set
        End Property

        Public Property Vessel() As String
            Get
                Try
                    ' Vessel is a String here as well. A DBNull cell throws, while an empty string
                    ' is returned as is.
                    Return CType(Me(Me.tabledtDeptByMonthTotal1.VesselColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Vessel' in table 'dtDeptByMonthTotal1' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Assignment goes through the column of this row's table, so DataColumn type and
                ' constraint rules decide whether the value is accepted.
                Me(Me.tabledtDeptByMonthTotal1.VesselColumn) = value
            End Set
        End Property
    End Class

End Class
