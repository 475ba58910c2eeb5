' Reads cargo dashboard figures from MySQL stored procedures, with one public Async function per
' procedure. The four summary functions declare Decimal output parameters and run the procedure
' without a result set. They then copy those outputs into an ArrayList in a fixed order, which
' callers must index by position. The five count functions read a BLs column from a result set and
' return it as an Integer. Every function opens the connection through connect(), runs on the
' shared _cn and closes that connection in its Finally block, so a call still running when another
' one finishes would lose its connection.
Imports MySql.Data.MySqlClient
''' <summary>
''' The class has no fields of its own; connect() and _cn are not declared here, and every function
''' depends on both.
''' </summary>
Public Class cargosummary
    '------------------------------------Cargo Files----------------------------------
    Public Async Function cargotrackingsummary() As Task(Of ArrayList)
        ' The command is created before Try so that Finally can always reach it, even when
        ' connect() fails or throws.
        Dim com As New MySqlCommand
        Try
            ' If connect() returns False, no Return runs and the Async function ends with its
            ' default result, Nothing. Callers therefore get Nothing both for a failed connection
            ' and for an exception.
            If connect() Then
                With com
                    ' Finally checks this assignment, so when connect() fails the Connection stays
                    ' Nothing and no Close is attempted.
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "cargotrackingsummary"
                    ' Each output parameter name must match an OUT parameter of the procedure. The
                    ' order in which the values are added to the list below, not this declaration
                    ' order, decides the positions callers see.
                    .Parameters.Add("idfpending", MySqlDbType.Decimal)
                    .Parameters("idfpending").Direction = ParameterDirection.Output
                    .Parameters.Add("idfsubmitted", MySqlDbType.Decimal)
                    .Parameters("idfsubmitted").Direction = ParameterDirection.Output
                    .Parameters.Add("fcvrissued", MySqlDbType.Decimal)
                    .Parameters("fcvrissued").Direction = ParameterDirection.Output
                    .Parameters.Add("fcvrreceived", MySqlDbType.Decimal)
                    .Parameters("fcvrreceived").Direction = ParameterDirection.Output
                    .Parameters.Add("compliance", MySqlDbType.Decimal)
                    .Parameters("compliance").Direction = ParameterDirection.Output
                    .Parameters.Add("delallowed", MySqlDbType.Decimal)
                    .Parameters("delallowed").Direction = ParameterDirection.Output
                    .Parameters.Add("delallowed1", MySqlDbType.Decimal)
                    .Parameters("delallowed1").Direction = ParameterDirection.Output
                    .Parameters.Add("dutypaid", MySqlDbType.Decimal)
                    .Parameters("dutypaid").Direction = ParameterDirection.Output
                    .Parameters.Add("endorsed", MySqlDbType.Decimal)
                    .Parameters("endorsed").Direction = ParameterDirection.Output
                    .Parameters.Add("released", MySqlDbType.Decimal)
                    .Parameters("released").Direction = ParameterDirection.Output
                    .Parameters.Add("delivered", MySqlDbType.Decimal)
                    .Parameters("delivered").Direction = ParameterDirection.Output
                    .Parameters.Add("pending", MySqlDbType.Decimal)
                    .Parameters("pending").Direction = ParameterDirection.Output
                    .Parameters.Add("exam", MySqlDbType.Decimal)
                    .Parameters("exam").Direction = ParameterDirection.Output

                    Dim rowsAffected As Decimal() = New Decimal(4) {}
                    ' Output parameter values are only filled in once the awaited call completes,
                    ' so the reads below must stay after this line.
                    Await .ExecuteNonQueryAsync()
                End With
                ' The list has 13 entries: idfpending 0, idfsubmitted 1, fcvrissued 2,
                ' fcvrreceived 3, endorsed 4, dutypaid 5, compliance 6, delallowed 7, released 8,
                ' delivered 9, pending 10, delallowed1 11 and exam 12. Reordering or inserting an
                ' Add shifts every later index that callers use.
                Dim ar As New ArrayList
                ' IIf evaluates both branches and returns Object. A null output becomes the Double
                ' 0.0, while any other value is stored as the provider returned it, so elements
                ' may differ in type and callers should convert rather than cast.
                ar.Add(IIf(com.Parameters("idfpending").Value Is DBNull.Value, 0.0, com.Parameters("idfpending").Value))
                ar.Add(IIf(com.Parameters("idfsubmitted").Value Is DBNull.Value, 0.0, com.Parameters("idfsubmitted").Value))
                ar.Add(IIf(com.Parameters("fcvrissued").Value Is DBNull.Value, 0.0, com.Parameters("fcvrissued").Value))
                ar.Add(IIf(com.Parameters("fcvrreceived").Value Is DBNull.Value, 0.0, com.Parameters("fcvrreceived").Value))
                ar.Add(IIf(com.Parameters("endorsed").Value Is DBNull.Value, 0.0, com.Parameters("endorsed").Value))
                ar.Add(IIf(com.Parameters("dutypaid").Value Is DBNull.Value, 0.0, com.Parameters("dutypaid").Value))
                ar.Add(IIf(com.Parameters("compliance").Value Is DBNull.Value, 0.0, com.Parameters("compliance").Value))
                ar.Add(IIf(com.Parameters("delallowed").Value Is DBNull.Value, 0.0, com.Parameters("delallowed").Value))
                ar.Add(IIf(com.Parameters("released").Value Is DBNull.Value, 0.0, com.Parameters("released").Value))
                ar.Add(IIf(com.Parameters("delivered").Value Is DBNull.Value, 0.0, com.Parameters("delivered").Value))
                ar.Add(IIf(com.Parameters("pending").Value Is DBNull.Value, 0.0, com.Parameters("pending").Value))
                ar.Add(IIf(com.Parameters("delallowed1").Value Is DBNull.Value, 0.0, com.Parameters("delallowed1").Value))
                ar.Add(IIf(com.Parameters("exam").Value Is DBNull.Value, 0.0, com.Parameters("exam").Value))

                Return ar
            End If
        Catch ex As Exception
            ' The error is shown to the user and Nothing is returned in place of a list, so the
            ' caller must check for Nothing before indexing.
            MsgBox(ex.Message)
            Return Nothing
        Finally
            ' Finally runs after the Return above as well, so the shared connection is closed on
            ' every path once the values have been read.
            If com.Connection IsNot Nothing Then com.Connection.Close()
            ' Disposing the command does not reopen anything; the next call to any function here
            ' starts again with connect().
            com.Dispose()
        End Try
    End Function
    '------------------------------------------------------------------------------------------------------------------------
    'Cargo Doc Files
    Public Async Function cargoImportsummary() As Task(Of ArrayList)
        Dim com As New MySqlCommand
        Try
            ' This uses the same connect, Nothing-on-failure and close-in-Finally pattern as
            ' cargotrackingsummary, but calls a different procedure.
            If connect() Then
                With com
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "CargoImportSummary"
                    .Parameters.Add("idfpending", MySqlDbType.Decimal)
                    .Parameters("idfpending").Direction = ParameterDirection.Output
                    .Parameters.Add("fcvrissued", MySqlDbType.Decimal)
                    .Parameters("fcvrissued").Direction = ParameterDirection.Output
                    .Parameters.Add("compliance", MySqlDbType.Decimal)
                    .Parameters("compliance").Direction = ParameterDirection.Output
                    .Parameters.Add("exam", MySqlDbType.Decimal)
                    .Parameters("exam").Direction = ParameterDirection.Output
                    .Parameters.Add("released", MySqlDbType.Decimal)
                    .Parameters("released").Direction = ParameterDirection.Output
                    .Parameters.Add("readyforbill", MySqlDbType.Decimal)
                    .Parameters("readyforbill").Direction = ParameterDirection.Output
                    .Parameters.Add("delivered", MySqlDbType.Decimal)
                    .Parameters("delivered").Direction = ParameterDirection.Output
                    .Parameters.Add("boe", MySqlDbType.Decimal)
                    .Parameters("boe").Direction = ParameterDirection.Output

                    Dim rowsAffected As Decimal() = New Decimal(4) {}
                    Await .ExecuteNonQueryAsync()
                End With
                ' The 8 entries follow the declaration order: idfpending 0, fcvrissued 1,
                ' compliance 2, exam 3, released 4, readyforbill 5, delivered 6 and boe 7. Index 2
                ' here is compliance, whereas the tracking summary puts fcvrissued at 2, so the
                ' two lists are not interchangeable.
                Dim ar As New ArrayList
                ' A DBNull output is stored as 0.0, which means an empty figure cannot be told
                ' apart from a real zero.
                ar.Add(IIf(com.Parameters("idfpending").Value Is DBNull.Value, 0.0, com.Parameters("idfpending").Value))
                ar.Add(IIf(com.Parameters("fcvrissued").Value Is DBNull.Value, 0.0, com.Parameters("fcvrissued").Value))
                ar.Add(IIf(com.Parameters("compliance").Value Is DBNull.Value, 0.0, com.Parameters("compliance").Value))
                ar.Add(IIf(com.Parameters("exam").Value Is DBNull.Value, 0.0, com.Parameters("exam").Value))
                ar.Add(IIf(com.Parameters("released").Value Is DBNull.Value, 0.0, com.Parameters("released").Value))
                ar.Add(IIf(com.Parameters("readyforbill").Value Is DBNull.Value, 0.0, com.Parameters("readyforbill").Value))
                ar.Add(IIf(com.Parameters("delivered").Value Is DBNull.Value, 0.0, com.Parameters("delivered").Value))
                ar.Add(IIf(com.Parameters("boe").Value Is DBNull.Value, 0.0, com.Parameters("boe").Value))
                Return ar
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' On failure the message box has already been shown by the time Nothing reaches the
            ' caller.
            Return Nothing
        Finally
            If com.Connection IsNot Nothing Then com.Connection.Close()
            com.Dispose()
        End Try
    End Function
    '---------------------------------------------------------
    '--------------------------Cargo Import For My Director
    Public Async Function cargoImportsummaryDirector() As Task(Of ArrayList)
        ' This method runs the director variant of the import summary and has its own set of
        ' output names.
        Dim com As New MySqlCommand
        Try
            If connect() Then
                With com
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "CargoImportSummaryDirector"
                    .Parameters.Add("pending", MySqlDbType.Decimal)
                    .Parameters("pending").Direction = ParameterDirection.Output
                    .Parameters.Add("received", MySqlDbType.Decimal)
                    .Parameters("received").Direction = ParameterDirection.Output
                    .Parameters.Add("cont20Received", MySqlDbType.Decimal)
                    .Parameters("cont20Received").Direction = ParameterDirection.Output
                    .Parameters.Add("cont40Received", MySqlDbType.Decimal)
                    .Parameters("cont40Received").Direction = ParameterDirection.Output
                    .Parameters.Add("terminal", MySqlDbType.Decimal)
                    .Parameters("terminal").Direction = ParameterDirection.Output
                    .Parameters.Add("delivered", MySqlDbType.Decimal)
                    .Parameters("delivered").Direction = ParameterDirection.Output
                    .Parameters.Add("partCont", MySqlDbType.Decimal)
                    .Parameters("partCont").Direction = ParameterDirection.Output
                    .Parameters.Add("awbreceived", MySqlDbType.Decimal)
                    .Parameters("awbreceived").Direction = ParameterDirection.Output
                    Dim rowsAffected As Decimal() = New Decimal(4) {}
                    Await .ExecuteNonQueryAsync()
                End With
                ' The order here differs from the declarations: pending 0, received 1,
                ' cont20Received 2, terminal 3, delivered 4, cont40Received 5, partCont 6,
                ' awbreceived 7. For example, cont40Received is declared fourth but read from
                ' index 5.
                Dim ar As New ArrayList
                ar.Add(IIf(com.Parameters("pending").Value Is DBNull.Value, 0.0, com.Parameters("pending").Value))
                ar.Add(IIf(com.Parameters("received").Value Is DBNull.Value, 0.0, com.Parameters("received").Value))
                ar.Add(IIf(com.Parameters("cont20Received").Value Is DBNull.Value, 0.0, com.Parameters("cont20Received").Value))
                ar.Add(IIf(com.Parameters("terminal").Value Is DBNull.Value, 0.0, com.Parameters("terminal").Value))
                ar.Add(IIf(com.Parameters("delivered").Value Is DBNull.Value, 0.0, com.Parameters("delivered").Value))
                ar.Add(IIf(com.Parameters("cont40Received").Value Is DBNull.Value, 0.0, com.Parameters("cont40Received").Value))
                ar.Add(IIf(com.Parameters("partCont").Value Is DBNull.Value, 0.0, com.Parameters("partCont").Value))
                ar.Add(IIf(com.Parameters("awbreceived").Value Is DBNull.Value, 0.0, com.Parameters("awbreceived").Value))
                Return ar
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Nothing is returned when an error occurs, and also (by falling through) when
            ' connect() returns False.
            Return Nothing
        Finally
            If com.Connection IsNot Nothing Then com.Connection.Close()
            com.Dispose()
        End Try
    End Function
    '----------------------------------------Cargo Export----------------------------------
    Public Async Function cargoExportsummary() As Task(Of ArrayList)
        ' The command is kept outside Try for the same reason as in the other summaries: Finally
        ' must close its connection.
        Dim com As New MySqlCommand
        Try
            If connect() Then
                With com
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "CargoExportSummary"
                    .Parameters.Add("newload", MySqlDbType.Decimal)
                    .Parameters("newload").Direction = ParameterDirection.Output
                    .Parameters.Add("loaded", MySqlDbType.Decimal)
                    .Parameters("loaded").Direction = ParameterDirection.Output
                    .Parameters.Add("customs", MySqlDbType.Decimal)
                    .Parameters("customs").Direction = ParameterDirection.Output
                    .Parameters.Add("awaitShipment", MySqlDbType.Decimal)
                    .Parameters("awaitShipment").Direction = ParameterDirection.Output
                    .Parameters.Add("shipside", MySqlDbType.Decimal)
                    .Parameters("shipside").Direction = ParameterDirection.Output
                    .Parameters.Add("shipped", MySqlDbType.Decimal)
                    .Parameters("shipped").Direction = ParameterDirection.Output
                    Dim rowsAffected As Decimal() = New Decimal(4) {}
                    Await .ExecuteNonQueryAsync()
                End With
                ' The 6 entries follow the declaration order, from newload at 0 to shipped at 5.
                Dim ar As New ArrayList
                ar.Add(IIf(com.Parameters("newload").Value Is DBNull.Value, 0.0, com.Parameters("newload").Value))
                ar.Add(IIf(com.Parameters("loaded").Value Is DBNull.Value, 0.0, com.Parameters("loaded").Value))
                ar.Add(IIf(com.Parameters("customs").Value Is DBNull.Value, 0.0, com.Parameters("customs").Value))
                ar.Add(IIf(com.Parameters("awaitShipment").Value Is DBNull.Value, 0.0, com.Parameters("awaitShipment").Value))
                ar.Add(IIf(com.Parameters("shipside").Value Is DBNull.Value, 0.0, com.Parameters("shipside").Value))
                ar.Add(IIf(com.Parameters("shipped").Value Is DBNull.Value, 0.0, com.Parameters("shipped").Value))
                Return ar
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' An empty list is never returned; the caller gets either all 6 values or Nothing.
            Return Nothing
        Finally
            If com.Connection IsNot Nothing Then com.Connection.Close()
            com.Dispose()
        End Try
    End Function
    'select delay at terminal releasecount
    Public Async Function cargoBLsAfterTerminalRelease() As Task(Of Integer)
        ' The reader is declared before Try with an initial Nothing, so it exists in scope for the
        ' loop below and for the rest of the method.
        Dim com As New MySqlCommand
        Dim rd As MySqlDataReader = Nothing
        Try
            If connect() Then
                With com
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectTerminalReleaseDelayCount"
                    ' ExecuteReader runs synchronously even though the function is Async; only the
                    ' row reads that follow are awaited.
                    rd = .ExecuteReader
                End With
                ' The count starts at 0, so a procedure that returns no rows yields 0.
                Dim bc As Integer
                While Await rd.ReadAsync
                    ' Each row overwrites the previous value, so with several rows only the last
                    ' BLs value is returned. A DBNull here cannot convert to Integer; the
                    ' conversion throws, and the Catch below turns it into 0.
                    bc = rd.Item("BLs")
                End While
                ' The reader is closed before returning. Finally then closes the connection that
                ' the reader was using.
                rd.Close()
                Return bc
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' A 0 here is indistinguishable from a genuine zero count, apart from the message box
            ' the user has just seen.
            Return 0
        Finally
            If com.Connection IsNot Nothing Then com.Connection.Close()
            com.Dispose()
        End Try
    End Function
    'count duty paid files
    Public Async Function CheckSelectDutyPaidNotReleased() As Task(Of Integer)
        Dim com As New MySqlCommand
        Dim rd As MySqlDataReader = Nothing
        Try
            If connect() Then
                With com
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectDutyPaidNotReleasedCount"
                    ' This uses the same single-column BLs reader pattern as
                    ' cargoBLsAfterTerminalRelease, but calls a different count procedure.
                    rd = .ExecuteReader
                End With
                Dim bc As Integer
                While Await rd.ReadAsync()
                    ' The value comes from the last row read. It remains 0 if the result set is
                    ' empty.
                    bc = rd.Item("BLs")
                End While
                rd.Close()
                Return bc
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Errors collapse to 0, and the same happens when connect() returns False, because the
            ' Integer default is 0.
            Return 0
        Finally
            If com.Connection IsNot Nothing Then com.Connection.Close()
            com.Dispose()
        End Try
    End Function
    'SelectManifestMatchedNotReleasedCount
    Public Async Function SelectManifestMatchedNotReleasedCount() As Task(Of Integer)
        Dim com As New MySqlCommand
        Dim rd As MySqlDataReader = Nothing
        Try
            If connect() Then
                With com
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectManifestMatchedNotReleasedCount"
                    ' The procedure name and the function name are the same here. Renaming the
                    ' procedure in the database means changing this string.
                    rd = .ExecuteReader
                End With
                Dim bc As Integer
                While Await rd.ReadAsync()
                    ' The column must be named BLs in the procedure's result; any other name
                    ' throws and is reported as 0.
                    bc = rd.Item("BLs")
                End While
                rd.Close()
                Return bc
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If com.Connection IsNot Nothing Then com.Connection.Close()
            com.Dispose()
        End Try
    End Function
    'SelectAssessmentAppliedNotReceivedCount
    Public Async Function SelectAssessmentAppliedNotReceived() As Task(Of Integer)
        Dim com As New MySqlCommand
        Dim rd As MySqlDataReader = Nothing
        Try
            If connect() Then
                With com
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectAssessmentAppliedNotReceivedCount"
                    ' The function name is shorter than the procedure it calls. It is the
                    ' CommandText string, not the function name, that must match the database.
                    rd = .ExecuteReader
                End With
                Dim bc As Integer
                While Await rd.ReadAsync()
                    ' The Object returned by Item is converted implicitly to Integer, so a
                    ' non-numeric value throws into the Catch.
                    bc = rd.Item("BLs")
                End While
                rd.Close()
                Return bc
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' The caller sees 0 after an error, just as it does for the other count functions.
            Return 0
        Finally
            If com.Connection IsNot Nothing Then com.Connection.Close()
            com.Dispose()
        End Try
    End Function
    'Cargo Files
    Public Async Function cargoBLsNoDutyAdvice() As Task(Of Integer)
        Dim com As New MySqlCommand
        Dim rd As MySqlDataReader = Nothing
        Try
            If connect() Then
                With com
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectBLsNoDutyAdvice"
                    ' This runs SelectBLsNoDutyAdvice and follows the same read-last-BLs pattern
                    ' as the other count functions.
                    rd = .ExecuteReader
                End With
                Dim bc As Integer
                While Await rd.ReadAsync()
                    bc = rd.Item("BLs")
                End While
                rd.Close()
                ' The return sits inside the connect() branch, so a failed connection skips it and
                ' ends with the Integer default of 0.
                Return bc
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            ' The shared connection is closed here on success, on error and on the no-connection
            ' path; on that last path the If guard skips the Close.
            If com.Connection IsNot Nothing Then com.Connection.Close()
            com.Dispose()
        End Try
    End Function
End Class
