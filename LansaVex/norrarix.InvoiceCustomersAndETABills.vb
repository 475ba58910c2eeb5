' Loads house records from MySQL stored procedures and one inline query for customer, invoicing
' and ETA views, and saves notes back for one record. Each method calls connect(), binds a
' MySqlCommand to the shared _cn connection, and maps every returned row into a new norrarix with
' nested client, OceanMaster and User objects. The Finally block then closes the connection and
' disposes the command. List methods return an ArrayList, which is empty when no rows match, and
' return Nothing when connect() fails or an error occurs, so callers must tell those two results
' apart. The id lookups return 0 both when nothing matches and when they fail.
Imports System.Globalization
Imports LansaVex.MainModule
Imports MySql.Data.MySqlClient
Partial Public Class norrarix
    ''' <summary>
    ''' Runs selectEstimateInvoiceCustomers with no parameters and maps each row to a norrarix. The
    ''' row mapping matches selectCurrentCustomers and selectCurrentCustomersByJobType, except that
    ''' this method copies the ContainerStatus column into the record where those two pass an empty
    ''' string.
    ''' </summary>
    Public Function selectEstimateInvoiceCustomers() As ArrayList
        ' The command is created before Try so that the Finally block can close and dispose it on
        ' every exit path, including an early Return.
        Dim _adapter As New MySqlCommand

        Try
            ' When connect() returns False nothing inside runs and control falls to the final
            ' Return Nothing, so the caller gets Nothing rather than an empty list.
            If connect() Then
                With _adapter
                    ' _cn is the shared connection that connect() prepares; the Finally block
                    ' later closes it through this command's Connection property.
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectEstimateInvoiceCustomers"
                    ' The list is created only inside the connected branch, so a non-Nothing
                    ' result always means the query actually ran.
                    Dim Res As New ArrayList
                    Dim _reader As MySqlDataReader
                    Dim _record As norrarix

                    ' Columns are read by name, so a procedure that stops returning one of them
                    ' raises an exception inside the loop; the Catch turns that into a message box
                    ' and Nothing.
                    _reader = .ExecuteReader()

                    Do While _reader.Read

                        ' Each row becomes a thin norrarix. Only the columns read here are real;
                        ' every other client, master and user field is a fixed default, so these
                        ' records carry no further data from those tables.
                        _record = New norrarix(_reader("norrarixid"), New client(_reader("clientid"), _reader("clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), "", New OceanMaster(_reader("oceanmasterid"), Nothing, "", 0, _reader("Billoflading"), "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, _reader("containernumber"), Nothing, _reader("masterstamp"), "", "", Nothing, "", Nothing, Nothing, Nothing, _reader("JobNumber"), "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), _reader("HouseBillOfLading"), 0, 0, "", "", New User(_reader("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Nothing, False, False, _reader("ContainerStatus"), Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)

                        Res.Add(_record)
                    Loop

                    ' The reader is closed before Return; because the Return is inside Try, the
                    ' Finally block still runs afterwards and closes the connection.
                    _reader.Close()
                    Return Res
                End With
            End If
        Catch ex As Exception
            ' Errors are shown to the user as a modal message box rather than rethrown, so this
            ' data call has a visible UI side effect.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally
            If _adapter.Connection IsNot Nothing Then _adapter.Connection.Close()
            _adapter.Dispose()
        End Try
        ' Reached only when connect() returns False.
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists the houses that selectEmployeenorrarix returns for one employee id.
    ''' </summary>
    Public Function selectCurrentCustomers(ByVal empID As Integer) As ArrayList
        Dim _adapter As New MySqlCommand
        Try
            If connect() Then
                With _adapter
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectEmployeenorrarix"
                    ' The id is bound as pEmployeeID, which must match the parameter name declared
                    ' by the stored procedure.
                    .Parameters.AddWithValue("pEmployeeID", empID)
                    Dim Res As New ArrayList
                    Dim _reader As MySqlDataReader
                    Dim _record As norrarix

                    _reader = .ExecuteReader()

                    Do While _reader.Read

                        ' Uses the same mapping as selectEstimateInvoiceCustomers, but passes an
                        ' empty string for container status because this result's ContainerStatus
                        ' column is not read.
                        _record = New norrarix(_reader("norrarixid"), New client(_reader("clientid"), _reader("clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), "", New OceanMaster(_reader("oceanmasterid"), Nothing, "", 0, _reader("Billoflading"), "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, _reader("containernumber"), Nothing, _reader("masterstamp"), "", "", Nothing, "", Nothing, Nothing, Nothing, _reader("JobNumber"), "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), _reader("HouseBillOfLading"), 0, 0, "", "", New User(_reader("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)

                        Res.Add(_record)
                    Loop
                    _reader.Close()
                    ' An employee with no matching rows yields an empty ArrayList, not Nothing.
                    Return Res
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally
            If _adapter.Connection IsNot Nothing Then _adapter.Connection.Close()
            _adapter.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists the houses that selectnorrarixByJobType returns for one job type string.
    ''' </summary>
    Public Function selectCurrentCustomersByJobType(ByVal JbType As String) As ArrayList
        Dim _adapter As New MySqlCommand
        Try
            If connect() Then
                With _adapter
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectnorrarixByJobType"
                    ' JbType is passed exactly as given, with no trimming or case change, so any
                    ' matching rules belong to the procedure.
                    .Parameters.AddWithValue("pJobType", JbType)
                    Dim Res As New ArrayList
                    Dim _reader As MySqlDataReader
                    Dim _record As norrarix

                    _reader = .ExecuteReader()

                    Do While _reader.Read

                        _record = New norrarix(_reader("norrarixid"), New client(_reader("clientid"), _reader("clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), "", New OceanMaster(_reader("oceanmasterid"), Nothing, "", 0, _reader("Billoflading"), "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, _reader("containernumber"), Nothing, _reader("masterstamp"), "", "", Nothing, "", Nothing, Nothing, Nothing, _reader("JobNumber"), "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), _reader("HouseBillOfLading"), 0, 0, "", "", New User(_reader("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)

                        Res.Add(_record)
                    Loop
                    _reader.Close()
                    Return Res
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally
            If _adapter.Connection IsNot Nothing Then _adapter.Connection.Close()
            _adapter.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists houses from selectBLNotInvoiced with a different record shape from the other list
    ''' methods. The master id is 0 while ETA, BookingNumber and a port built from the loadport
    ''' column are filled in. The User carries the username column with id 0 instead of a userid.
    ''' </summary>
    Public Function selectBLNotInvoiced() As ArrayList
        Dim _adapter As New MySqlCommand

        Try
            If connect() Then
                With _adapter
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectBLNotInvoiced"
                    Dim Res As New ArrayList
                    Dim _reader As MySqlDataReader
                    Dim _record As norrarix

                    _reader = .ExecuteReader()

                    Do While _reader.Read

                        ' Only this method reads BookingNumber, ETA and loadport. Here masterstamp
                        ' and JobNumber are not read and default to Nothing and an empty string.
                        _record = New norrarix(_reader("norrarixid"), New client(_reader("clientid"), _reader("clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), "", New OceanMaster(0, _reader("ETA"), "", 0, _reader("Billoflading"), _reader("BookingNumber"), Nothing, New port(0, _reader("loadport"), "", "", ""), Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, _reader("containernumber"), Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), _reader("HouseBillOfLading"), 0, 0, "", "", New User(0, _reader("username"), "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Nothing, False, False, _reader("ContainerStatus"), Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)

                        Res.Add(_record)
                    Loop

                    _reader.Close()
                    Return Res
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally
            If _adapter.Connection IsNot Nothing Then _adapter.Connection.Close()
            _adapter.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Saves this instance's notes against its norrarixid through UpdateNorrarixNotes.
    ''' </summary>
    Public Function editnorrarixNotes() As Boolean
        ' Works on this instance's own fields, so the object must already hold the saved
        ' norrarixid and the new notes before the call.
        Dim _Adapter As New MySqlCommand

        Try
            If connect() Then
                With _Adapter
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "UpdateNorrarixNotes"
                    ' The procedure names the id pHouseID; here it is bound to this record's
                    ' norrarixid.
                    .Parameters.AddWithValue("pHouseID", norrarixid)
                    .Parameters.AddWithValue("pNotes", notes)
                    .ExecuteNonQuery()
                    ' True means ExecuteNonQuery ran without error. The affected row count is
                    ' ignored, so an id that matches no row still returns True.
                    Return True
                End With
            End If
        Catch ex As Exception
            ' Failures return False silently, without the message box that the select methods
            ' show.
            Return False
        Finally
            If _Adapter.Connection IsNot Nothing Then _Adapter.Connection.Close()
            _Adapter.Dispose()
        End Try
        ' Return Nothing in a Boolean function yields False, so a failed connect() looks the same
        ' to the caller as an exception.
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists houses for one ETA date via selectetabill_lading. These records carry notify, weight,
    ''' volume, notes and trackingstatus, which the customer lists leave blank, but the master's
    ''' bill of lading, job number and stamp are left empty.
    ''' </summary>
    Public Function selectETABillLading(ByVal eta As Date) As ArrayList
        Dim _adapter As New MySqlCommand

        Try
            If connect() Then
                With _adapter
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectetabill_lading"
                    ' eta is sent as a Date value including any time part; how it is compared
                    ' against stored ETAs is decided by the procedure.
                    .Parameters.AddWithValue("peta", eta)
                    Dim Res As New ArrayList
                    Dim _reader As MySqlDataReader
                    Dim _record As norrarix

                    _reader = .ExecuteReader()

                    Do While _reader.Read

                        ' IIf maps a DBNull weight or volume to 0.0; for example, a null weight
                        ' gives 0.0 and 12.5 gives 12.5. IIf evaluates both branches, which is
                        ' harmless here because reading the same column twice has no side effects.
                        _record = New norrarix(_reader("norrarixid"), New client(_reader("clientid"), _reader("clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), _reader("notify"), New OceanMaster(_reader("oceanmasterid"), Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, _reader("containernumber"), Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), _reader("HouseBillOfLading"), IIf(_reader("weight") Is System.DBNull.Value, 0.0, _reader("weight")), IIf(_reader("volume") Is System.DBNull.Value, 0.0, _reader("volume")), _reader("notes"), _reader("trackingstatus"), New User(_reader("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                        Res.Add(_record)
                    Loop
                    _reader.Close()

                    Return Res
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally
            If _adapter.Connection IsNot Nothing Then _adapter.Connection.Close()
            _adapter.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Uses the same row mapping as selectETABillLading but covers a date range sent as pdatefrom
    ''' and pdateto; whether the ends are inclusive is decided by selectETAPeriodbill_lading.
    ''' </summary>
    Public Function selectETAPeriodBOL(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList
        Dim _adapter As New MySqlCommand

        Try
            If connect() Then
                With _adapter
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectETAPeriodbill_lading"
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    Dim Res As New ArrayList
                    Dim _reader As MySqlDataReader
                    Dim _record As norrarix

                    _reader = .ExecuteReader()

                    Do While _reader.Read

                        _record = New norrarix(_reader("norrarixid"), New client(_reader("clientid"), _reader("clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), _reader("notify"), New OceanMaster(_reader("oceanmasterid"), Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, _reader("containernumber"), Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), _reader("HouseBillOfLading"), IIf(_reader("weight") Is System.DBNull.Value, 0.0, _reader("weight")), IIf(_reader("volume") Is System.DBNull.Value, 0.0, _reader("volume")), _reader("notes"), _reader("trackingstatus"), New User(_reader("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                        Res.Add(_record)
                    Loop
                    _reader.Close()

                    Return Res
                End With
            End If
        Catch ex As Exception
            ' This error box is titled Select ETA, while the other list methods leave the title
            ' empty.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Select ETA")
            Return Nothing
        Finally
            If _adapter.Connection IsNot Nothing Then _adapter.Connection.Close()
            _adapter.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the norrarixid for a house bill of lading, or 0 when none matches or the lookup
    ''' fails.
    ''' </summary>
    Public Function selecthouseid(ByVal hseBL As String) As Integer
        Dim tInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim _adapter As New MySqlCommand
        Dim houseID As Integer

        Try
            If connect() Then
                With _adapter
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' The only inline SQL in this file; the bill number is bound as the @hseBL
                    ' parameter rather than concatenated, so quotes in it need no escaping.
                    .CommandText = "select norrarixid from norrarixs where housebilloflading = @hseBL"
                    .Parameters.AddWithValue("@hseBL", hseBL)
                    Dim _reader As MySqlDataReader

                    _reader = .ExecuteReader()

                    ' If several rows share the bill number, each one overwrites houseID and the
                    ' last row read wins: rows 14 then 27 give 27. With no rows the default of 0
                    ' is kept.
                    Do While _reader.Read
                        houseID = _reader("norrarixid")
                    Loop
                    Return houseID
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Return Nothing in an Integer function yields 0, so a failure cannot be told apart
            ' from no match.
            Return Nothing
        Finally
            If _adapter.Connection IsNot Nothing Then _adapter.Connection.Close()
            _adapter.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the norrarixid that selectNorraRixIDNoFreight finds for this instance's
    ''' billoflading, or 0.
    ''' </summary>
    Public Function selecthouseidNoFreight() As Integer
        Dim tInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim _adapter As New MySqlCommand
        Dim houseID As Integer

        Try
            If connect() Then
                With _adapter
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectNorraRixIDNoFreight"
                    ' billoflading is read from this instance, so it must be set before the call;
                    ' it is sent to the procedure as pNum.
                    .Parameters.AddWithValue("pNum", billoflading)
                    Dim _reader As MySqlDataReader

                    _reader = .ExecuteReader()
                    ' As in selecthouseid, the last row read sets the result and an empty result
                    ' leaves 0.
                    Do While _reader.Read
                        houseID = _reader("norrarixid")
                    Loop
                    Return houseID
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _adapter.Connection IsNot Nothing Then _adapter.Connection.Close()
            _adapter.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Differs from selectETAPeriodBOL only in the procedure it calls,
    ''' selectETAFreightPeriodbill_lading, and in its empty message-box title; the date parameters
    ''' and the row mapping are the same.
    ''' </summary>
    Public Function selectETAPeriodFreightBOL(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList
        Dim _adapter As New MySqlCommand

        Try
            If connect() Then
                With _adapter
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectETAFreightPeriodbill_lading"
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    Dim Res As New ArrayList
                    Dim _reader As MySqlDataReader
                    Dim _record As norrarix

                    _reader = .ExecuteReader()

                    Do While _reader.Read

                        _record = New norrarix(_reader("norrarixid"), New client(_reader("clientid"), _reader("clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), _reader("notify"), New OceanMaster(_reader("oceanmasterid"), Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, _reader("containernumber"), Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), _reader("HouseBillOfLading"), IIf(_reader("weight") Is System.DBNull.Value, 0.0, _reader("weight")), IIf(_reader("volume") Is System.DBNull.Value, 0.0, _reader("volume")), _reader("notes"), _reader("trackingstatus"), New User(_reader("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                        Res.Add(_record)
                    Loop
                    _reader.Close()

                    ' A range with no matches returns an empty list; Nothing means a failed
                    ' connection or an error that has already been shown to the user.
                    Return Res
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally
            If _adapter.Connection IsNot Nothing Then _adapter.Connection.Close()
            _adapter.Dispose()
        End Try
        Return Nothing
    End Function
End Class
