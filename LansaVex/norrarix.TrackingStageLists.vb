' Reads shipment tracking stages from MySQL and turns each result row into a sparsely filled
' norrarix object, collected in an untyped ArrayList. Every method follows the same path.
' connect() must return True, and a command is then bound to the shared _cn connection. A stored
' procedure (or, for delay reasons, a plain SELECT) runs and each row is mapped to an object. The
' reader is then closed, and the Finally block closes the connection. The tracking methods fill
' the same id, client name, ocean master bill of lading, container and house bill of lading, and
' differ in which stage object they attach. A list, possibly empty, means the query ran; Nothing
' means the connection failed or some row could not be read.
Imports MySql.Data.MySqlClient

Partial Public Class norrarix
    ''' <summary>
    ''' Rows from trackingselectfcvrissued become objects whose FCVR part carries only the number
    ''' and issue date. The receipt date is left Nothing, which is what separates this list from
    ''' selectFCVReceived.
    ''' </summary>
    Public Overloads Function selectFCVRIssued() As ArrayList
        ' Created outside Try so that Finally can inspect its Connection even when connect()
        ' fails.
        Dim _stmt As New MySqlCommand
        Try
            ' When connect() returns False the If is skipped and the function ends without a
            ' Return, so VB yields Nothing. That is the same result as an exception, so callers
            ' cannot tell the two apart.
            If connect() Then
                With _stmt
                    ' _cn is the class-level connection that connect() prepares; assigning it here
                    ' is also what lets Finally close it.
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' With CommandType.StoredProcedure the text is a procedure name rather than
                    ' SQL. No parameters are added, so any stage filtering happens inside the
                    ' procedure.
                    .CommandText = "trackingselectfcvrissued"

                    ' An untyped ArrayList, so callers must cast each item back to norrarix.
                    Dim _list As New ArrayList
                    Dim _reader As MySqlDataReader

                    _reader = .ExecuteReader
                    Dim _obj As norrarix
                    While _reader.Read
                        ' Only these columns come from the row: norrarixid, clientname,
                        ' oceanmasterid, billoflading, containernumber, housebilloflading,
                        ' fcvrnumber and dateissued. Every other argument is a fixed empty, zero,
                        ' Nothing or literal value, and the client id is always 0. A missing
                        ' column, or a NULL dateissued that CDate cannot convert, throws; the
                        ' Catch then discards the whole list, so one bad row makes the call return
                        ' Nothing.
                        _obj = New norrarix(_reader("norrarixid"), New client(0, _reader("clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), "", New OceanMaster(_reader("oceanmasterid"), Nothing, "", 0, _reader("billoflading"), "", Nothing, Nothing, Nothing, Nothing, Nothing, 0.0, 0.0, Nothing, Nothing, "Expected", Nothing, Nothing, _reader("containernumber"), Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, Nothing, 0, 0, Nothing, 0, 0, Nothing, Nothing, Nothing, "", 7), _reader("housebilloflading"), 0.0, 0.0, "", "", Nothing, Nothing, Nothing, Nothing, "", Nothing, New trackingfcvr(_reader("fcvrnumber"), CDate(_reader("dateissued")), Nothing, Nothing, "", "", "", False, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing), Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                        _list.Add(_obj)


                    End While
                    ' Closed before returning so the connection is no longer busy with a reader
                    ' when Finally closes it.
                    _reader.Close()

                    ' Return inside Try still runs Finally, so the connection is closed after the
                    ' list is handed back. With no rows the list is empty, not Nothing.
                    Return _list
                End With
            End If
        Catch ex As Exception
            ' The exception is dropped without logging, and the caller sees only Nothing.
            Return Nothing
        Finally
            ' The Connection check matters when connect() fails, because the connection was then
            ' never assigned and there is nothing to close. Closing here means each call opens and
            ' shuts its own connection rather than keeping _cn open between calls.
            If _stmt.Connection IsNot Nothing Then _stmt.Connection.Close()
        End Try

    End Function
    ''' <summary>
    ''' Loads delay reasons as norrarix objects with only the delay reason field set, and callers
    ''' read the reason from that field. The same Nothing-versus-empty-list rule applies as for the
    ''' tracking lists.
    ''' </summary>
    Public Overloads Function selectDelayReasons() As ArrayList
        Dim _stmt As New MySqlCommand
        Try
            If connect() Then
                With _stmt
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' A fixed text query with no parameters, so nothing from outside reaches the
                    ' SQL. Row order is whatever MySQL returns, since there is no ORDER BY.
                    .CommandText = "Select * from delayreasons"

                    Dim _list As New ArrayList
                    Dim _reader As MySqlDataReader

                    _reader = .ExecuteReader
                    Dim _obj As norrarix
                    While _reader.Read

                        ' Only DelayReason comes from the row; the id is 0 and client and ocean
                        ' master are Nothing, so these objects cannot be traced back to a
                        ' shipment.
                        _obj = New norrarix(0, Nothing, "", Nothing, "", 0.0, 0.0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", _reader("DelayReason"), "", Nothing, "", "", "", "", "", Nothing)
                        _list.Add(_obj)


                    End While
                    _reader.Close()

                    Return _list
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If _stmt.Connection IsNot Nothing Then _stmt.Connection.Close()
        End Try

    End Function
    ''' <summary>
    ''' Same shape as selectFCVRIssued but reads trackingselectfcvrreceived, and the FCVR part also
    ''' gets the receipt date.
    ''' </summary>
    Public Overloads Function selectFCVReceived() As ArrayList
        Dim _stmt As New MySqlCommand
        Try
            If connect() Then
                With _stmt
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "trackingselectfcvrreceived"

                    Dim _list As New ArrayList
                    Dim _reader As MySqlDataReader

                    _reader = .ExecuteReader
                    Dim _obj As norrarix
                    While _reader.Read
                        ' datereceived goes through CDate like dateissued, so a single row with a
                        ' NULL receipt date makes the whole call return Nothing; the procedure has
                        ' to return only rows that have both dates.
                        _obj = New norrarix(_reader("norrarixid"), New client(0, _reader("clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), "", New OceanMaster(_reader("oceanmasterid"), Nothing, "", 0, _reader("billoflading"), "", Nothing, Nothing, Nothing, Nothing, Nothing, 0.0, 0.0, Nothing, Nothing, "Expected", Nothing, Nothing, _reader("containernumber"), Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, Nothing, 0, 0, Nothing, 0, 0, Nothing, Nothing, Nothing, "", 7), _reader("housebilloflading"), 0.0, 0.0, "", "", Nothing, Nothing, Nothing, Nothing, "", Nothing, New trackingfcvr(_reader("fcvrnumber"), CDate(_reader("dateissued")), CDate(_reader("datereceived")), Nothing, "", "", "", False, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing), Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                        _list.Add(_obj)


                    End While
                    _reader.Close()

                    Return _list
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If _stmt.Connection IsNot Nothing Then _stmt.Connection.Close()
        End Try

    End Function
    ''' <summary>
    ''' Attaches a trackingboe instead of an FCVR object. The slot where the FCVR methods pass
    ''' trackingfcvr gets Nothing here, and the BOE object goes in the next slot.
    ''' </summary>
    Public Overloads Function selectBOEEndorsed() As ArrayList
        Dim _stmt As New MySqlCommand
        Try
            If connect() Then
                With _stmt
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "trackingselectboeendorsed"

                    Dim _list As New ArrayList
                    Dim _reader As MySqlDataReader

                    _reader = .ExecuteReader
                    Dim _obj As norrarix
                    While _reader.Read
                        ' Reads billofentrynumber and dateendorsed, while the duty-paid date
                        ' argument stays Nothing; that is the difference from selectdutypaid.
                        _obj = New norrarix(_reader("norrarixid"), New client(0, _reader("clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), "", New OceanMaster(_reader("oceanmasterid"), Nothing, "", 0, _reader("billoflading"), "", Nothing, Nothing, Nothing, Nothing, Nothing, 0.0, 0.0, Nothing, Nothing, "Expected", Nothing, Nothing, _reader("containernumber"), Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, Nothing, 0, 0, Nothing, 0, 0, Nothing, Nothing, Nothing, "", 7), _reader("housebilloflading"), 0.0, 0.0, "", "", Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, New trackingboe(Nothing, _reader("billofentrynumber"), CDate(_reader("dateendorsed")), Nothing, 0, "", True, "", Nothing, "", "", Nothing, Nothing, False, "", Nothing, Nothing, "", "", 0, Nothing, 0, "", 1, ""), Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                        _list.Add(_obj)


                    End While
                    _reader.Close()

                    Return _list
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If _stmt.Connection IsNot Nothing Then _stmt.Connection.Close()
        End Try

    End Function
    ''' <summary>
    ''' Returns the same shape as selectBOEEndorsed, read from trackingselectdutypaid, with the
    ''' duty-paid date added.
    ''' </summary>
    Public Overloads Function selectdutypaid() As ArrayList
        Dim _stmt As New MySqlCommand
        Try
            If connect() Then
                With _stmt
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "trackingselectdutypaid"

                    Dim _list As New ArrayList
                    Dim _reader As MySqlDataReader

                    _reader = .ExecuteReader
                    Dim _obj As norrarix
                    While _reader.Read
                        ' Both dateendorsed and datedutypaid pass through CDate, so either being
                        ' NULL in any row turns the result into Nothing.
                        _obj = New norrarix(_reader("norrarixid"), New client(0, _reader("clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), "", New OceanMaster(_reader("oceanmasterid"), Nothing, "", 0, _reader("billoflading"), "", Nothing, Nothing, Nothing, Nothing, Nothing, 0.0, 0.0, Nothing, Nothing, "Expected", Nothing, Nothing, _reader("containernumber"), Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, Nothing, 0, 0, Nothing, 0, 0, Nothing, Nothing, Nothing, "", 7), _reader("housebilloflading"), 0.0, 0.0, "", "", Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, New trackingboe(Nothing, _reader("billofentrynumber"), CDate(_reader("dateendorsed")), CDate(_reader("datedutypaid")), 0, "", True, "", Nothing, "", "", Nothing, Nothing, False, "", Nothing, Nothing, "", "", 0, Nothing, 0, "", 1, ""), Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                        _list.Add(_obj)


                    End While
                    _reader.Close()

                    Return _list
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If _stmt.Connection IsNot Nothing Then _stmt.Connection.Close()
        End Try

    End Function
    ''' <summary>
    ''' Attaches a trackingcompliance object in the slot after the BOE one, with the FCVR and BOE
    ''' slots both Nothing.
    ''' </summary>
    Public Overloads Function selectcompliance() As ArrayList
        Dim _stmt As New MySqlCommand
        Try
            If connect() Then
                With _stmt
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "trackingselectcompliance"

                    Dim _list As New ArrayList
                    Dim _reader As MySqlDataReader

                    _reader = .ExecuteReader
                    Dim _obj As norrarix
                    While _reader.Read
                        ' complianceofficer, compliancedate, examinationofficer and scan come from
                        ' the row. The literal 2 and the empty string after scan are the same for
                        ' every row.
                        _obj = New norrarix(_reader("norrarixid"), New client(0, _reader("clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), "", New OceanMaster(_reader("oceanmasterid"), Nothing, "", 0, _reader("billoflading"), "", Nothing, Nothing, Nothing, Nothing, Nothing, 0.0, 0.0, Nothing, Nothing, "Expected", Nothing, Nothing, _reader("containernumber"), Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, Nothing, 0, 0, Nothing, 0, 0, Nothing, Nothing, Nothing, "", 7), _reader("housebilloflading"), 0.0, 0.0, "", "", Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, New trackingcompliance(Nothing, _reader("complianceofficer"), CDate(_reader("compliancedate")), _reader("examinationofficer"), 2, _reader("scan"), "", Nothing, "", False, Nothing, False, Nothing, False, Nothing, Nothing, Nothing), Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                        _list.Add(_obj)


                    End While
                    _reader.Close()

                    Return _list
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If _stmt.Connection IsNot Nothing Then _stmt.Connection.Close()
        End Try

    End Function
    ''' <summary>
    ''' Same columns and object shape as selectcompliance, plus the reason delivery was refused,
    ''' read from trackingselectdeliveryNotallowed.
    ''' </summary>
    Public Overloads Function selectDeliveryNotAllowed() As ArrayList
        Dim _stmt As New MySqlCommand
        Try
            If connect() Then
                With _stmt
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "trackingselectdeliveryNotallowed"

                    Dim _list As New ArrayList
                    Dim _reader As MySqlDataReader

                    _reader = .ExecuteReader
                    Dim _obj As norrarix
                    While _reader.Read
                        ' nodeliveryreason fills the argument that selectcompliance and
                        ' selectDeliveryAllowed leave as an empty string; everything else matches
                        ' those two methods.
                        _obj = New norrarix(_reader("norrarixid"), New client(0, _reader("clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), "", New OceanMaster(_reader("oceanmasterid"), Nothing, "", 0, _reader("billoflading"), "", Nothing, Nothing, Nothing, Nothing, Nothing, 0.0, 0.0, Nothing, Nothing, "Expected", Nothing, Nothing, _reader("containernumber"), Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, Nothing, 0, 0, Nothing, 0, 0, Nothing, Nothing, Nothing, "", 7), _reader("housebilloflading"), 0.0, 0.0, "", "", Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, New trackingcompliance(Nothing, _reader("complianceofficer"), CDate(_reader("compliancedate")), _reader("examinationofficer"), 2, _reader("scan"), _reader("nodeliveryreason"), Nothing, "", False, Nothing, False, Nothing, False, Nothing, Nothing, Nothing), Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                        _list.Add(_obj)


                    End While
                    _reader.Close()

                    Return _list
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If _stmt.Connection IsNot Nothing Then _stmt.Connection.Close()
        End Try

    End Function
    ''' <summary>
    ''' Built exactly like selectcompliance, row for row, and only the procedure name differs. Which
    ''' rows count as delivery allowed is therefore decided in the database.
    ''' </summary>
    Public Overloads Function selectDeliveryAllowed() As ArrayList
        Dim _stmt As New MySqlCommand
        Try
            If connect() Then
                With _stmt
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "trackingselectdeliveryallowed"

                    Dim _list As New ArrayList
                    Dim _reader As MySqlDataReader

                    _reader = .ExecuteReader
                    Dim _obj As norrarix
                    While _reader.Read
                        _obj = New norrarix(_reader("norrarixid"), New client(0, _reader("clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), "", New OceanMaster(_reader("oceanmasterid"), Nothing, "", 0, _reader("billoflading"), "", Nothing, Nothing, Nothing, Nothing, Nothing, 0.0, 0.0, Nothing, Nothing, "Expected", Nothing, Nothing, _reader("containernumber"), Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, Nothing, 0, 0, Nothing, 0, 0, Nothing, Nothing, Nothing, "", 7), _reader("housebilloflading"), 0.0, 0.0, "", "", Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, New trackingcompliance(Nothing, _reader("complianceofficer"), CDate(_reader("compliancedate")), _reader("examinationofficer"), 2, _reader("scan"), "", Nothing, "", False, Nothing, False, Nothing, False, Nothing, Nothing, Nothing), Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                        _list.Add(_obj)


                    End While
                    _reader.Close()

                    Return _list
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If _stmt.Connection IsNot Nothing Then _stmt.Connection.Close()
        End Try

    End Function
    ''' <summary>
    ''' Adds a trackingRelExam object to the compliance data, placed in the slot right after the
    ''' True flag where every other tracking method here passes Nothing.
    ''' </summary>
    Public Overloads Function selectReleaseExam() As ArrayList
        Dim _stmt As New MySqlCommand
        Try
            If connect() Then
                With _stmt
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "trackingselectReleaseExam"

                    Dim _list As New ArrayList
                    Dim _reader As MySqlDataReader

                    _reader = .ExecuteReader
                    Dim _obj As norrarix
                    While _reader.Read
                        ' Four dates are read: shipping line release, terminal release, exam start
                        ' and exam end. RelNotes is read as well. Each date goes through CDate, so
                        ' a row with any of the four NULL makes the whole call return Nothing.
                        _obj = New norrarix(_reader("norrarixid"), New client(0, _reader("clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), "", New OceanMaster(_reader("oceanmasterid"), Nothing, "", 0, _reader("billoflading"), "", Nothing, Nothing, Nothing, Nothing, Nothing, 0.0, 0.0, Nothing, Nothing, "Expected", Nothing, Nothing, _reader("containernumber"), Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, Nothing, 0, 0, Nothing, 0, 0, Nothing, Nothing, Nothing, "", 7), _reader("housebilloflading"), 0.0, 0.0, "", "", Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, New trackingcompliance(Nothing, _reader("complianceofficer"), CDate(_reader("compliancedate")), _reader("examinationofficer"), 2, _reader("scan"), "", Nothing, "", False, Nothing, False, Nothing, False, Nothing, Nothing, Nothing), Nothing, True, New trackingRelExam(Nothing, CDate(_reader("ShippinglineReleaseDate")), CDate(_reader("TerminalReleaseDate")), CDate(_reader("ExamStartdate")), CDate(_reader("ExamEnddate")), Nothing, _reader("RelNotes"), Nothing, False, Nothing, Nothing, 0, 0, Nothing, Nothing, "", 0, 0, 0, Nothing, "", False, ""), "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                        _list.Add(_obj)


                    End While
                    _reader.Close()

                    Return _list
                End With
            End If
        Catch ex As Exception
            ' As in the other methods, any failure while reading replaces the partly built list
            ' with Nothing.
            Return Nothing
        Finally
            ' Runs even after the Return above, which is why the reader is closed and the list
            ' fully built before returning.
            If _stmt.Connection IsNot Nothing Then _stmt.Connection.Close()
        End Try

    End Function
End Class
