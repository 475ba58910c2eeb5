' Represents one truck trip record and moves it to and from MySQL. The properties hold the trip
' fields. The add, edit and delete methods send those fields to stored procedures, and the search
' and select methods read rows back into new TruckTrip objects collected in an ArrayList. Every
' database method runs only when connect() returns True. It then points the shared command _cm at
' _cn, runs it, and closes that connection in its Finally block. Errors are shown in a message box
' rather than thrown, so callers receive False, 0 or Nothing instead of an exception.
Imports MySql.Data.MySqlClient

<Serializable()>
Public Class TruckTrip
    Private _TruckTripid As Integer
    Private _Vehicle As logcompanyvehicle
    Private _TruckTrip As Integer
    Private _TripDate As Date
    Private _user As User
    Private _reportstamp As Date
    Private _TruckStatus As String
    Private _Location As String
    ''' <summary>
    ''' Not serialized with the object. One command instance is reused by all database methods of
    ''' this object, so each method that binds parameters clears the collection first to drop the
    ''' previous call's values.
    ''' </summary>
    <NonSerialized()> Private _cm As New MySqlCommand
    Public Property TruckTripid As Integer
        Get
            Return _TruckTripid
        End Get
        Set(value As Integer)
            _TruckTripid = value
        End Set
    End Property
    Public Property Vehicle As logcompanyvehicle
        Get
            Return _Vehicle
        End Get
        Set(value As logcompanyvehicle)
            _Vehicle = value
        End Set
    End Property
    ''' <summary>
    ''' Stored and returned in upper case because both getter and setter call ToUpper, so the value
    ''' must not be Nothing; the constructor defaults it to an empty string for that reason.
    ''' </summary>
    Public Property TruckStatus As String
        Get
            Return _TruckStatus.ToUpper
        End Get
        Set(value As String)
            _TruckStatus = value.ToUpper
        End Set
    End Property
    Public Property reportstamp As Date
        Get
            Return _reportstamp
        End Get
        Set(value As Date)
            _reportstamp = value
        End Set
    End Property
    Public Property Location As String
        Get
            Return _Location
        End Get
        Set(value As String)
            _Location = value
        End Set
    End Property
    Public Property user As User
        Get
            Return _user
        End Get
        Set(value As User)
            _user = value
        End Set
    End Property
    Public Property Trips As Integer
        Get
            Return _TruckTrip
        End Get
        Set(value As Integer)
            _TruckTrip = value
        End Set
    End Property
    Public Property TripDate As Date
        Get
            Return _TripDate
        End Get
        Set(value As Date)
            _TripDate = value
        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional so reader methods can build partial objects; a TripDate or
    ''' reportstamp left as Nothing becomes Date's default value. TruckStatus goes through its
    ''' property, so the status is upper-cased here.
    ''' </summary>
    Sub New(Optional pTruckTripid As Integer = 0, Optional pTruckTrip As Integer = 0, Optional pVehicle As logcompanyvehicle = Nothing, _
            Optional pTruckStatus As String = "", Optional pLocation As String = "", Optional pTripDate As Date = Nothing, _
            Optional puser As User = Nothing, Optional preportstamp As Date = Nothing)
        _TruckTripid = pTruckTripid
        Vehicle = pVehicle
        _reportstamp = preportstamp
        _user = puser
        Trips = pTruckTrip
        TripDate = pTripDate
        Location = pLocation
        TruckStatus = pTruckStatus
    End Sub
    ''' <summary>
    ''' Inserts this trip through the addTruckTrip procedure, reading Vehicle.vehicleid and
    ''' user.userid, so both must be set. Returns True once the command runs, and False when
    ''' connect() fails or the command throws; the Finally block still closes the connection after
    ''' either Return.
    ''' </summary>
    Public Function addTruckTrip() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addTruckTrip"
                    ' Parameter names must match the procedure's declaration; they differ from
                    ' those editTruckTrip uses for the same fields.
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pTruckID", Vehicle.vehicleid)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pTrips", Trips)
                    .Parameters.AddWithValue("pTripDate", TripDate)
                    .Parameters.AddWithValue("pTripStatus", TruckStatus)
                    .Parameters.AddWithValue("pLocation", Location)
                    .Parameters.AddWithValue("pTruckTripID", TruckTripid)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Finds rows whose TruckTrip or TripDate contains any of the space-separated words in sql;
    ''' Split with RemoveEmptyEntries ignores repeated spaces.
    ''' </summary>
    Public Function searchTruckTrip(ByVal sql As String) As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    ' The WHERE clause gets one parenthesized group per word, each group ORs a
                    ' LIKE test over every field, and groups are joined with OR. For sql = "5 A"
                    ' the text becomes ((TruckTrip like @p0 or TripDate like @p0) or (TruckTrip
                    ' like @p1 or TripDate like @p1)) with @p0 = "%5%" and @p1 = "%A%".
                    Dim lsql As String = "select * from TruckTrips where ((" : Dim or1 As String = "" : Dim or2 As String = ""
                    Dim fields As String() = {"TruckTrip", "TripDate"}
                    .Parameters.Clear()
                    Dim n As Integer = 0
                    ' A blank or whitespace-only sql yields one empty word, so the only pattern is
                    ' "%%" and every row with a non-null TruckTrip or TripDate matches.
                    For Each i As String In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        lsql += or1
                        ' or2 restarts empty so the first field of each group has no leading "or";
                        ' or1 is empty only before the first group.
                        or2 = ""
                        For Each field As String In fields
                            lsql += or2 : lsql += field & " like @p" & n : or2 = " or "
                        Next
                        .Parameters.AddWithValue("@p" & n, "%" & i & "%")
                        n += 1
                        or1 = ") or ("
                    Next
                    lsql += "))"
                    .CommandText = lsql : .CommandType = CommandType.Text
                    Dim al As New ArrayList
                    Dim re As MySqlDataReader = .ExecuteReader
                    Do While re.Read
                        ' Each row becomes a new TruckTrip built from the TruckTrips column names;
                        ' reportstamp is not read and keeps its default, and vehicle and user are
                        ' built from just the Vehicle and userid columns.
                        Dim ld As New TruckTrip(re.Item("TruckTripid"), re.Item("TruckTrip"), New logcompanyvehicle(re.Item("Vehicle")),
                                                re.Item("TruckStatus"), re.Item("Location"), re.Item("TripDate"),
                                                New User(re.Item("userid")))
                        al.Add(ld)
                    Loop
                    re.Close()
                    ' Returning inside the With still runs the Finally block, which closes the
                    ' connection after the reader has been closed.
                    Return al
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Failure yields Nothing rather than an empty list, so callers must check for it.
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Loads the daily list from selectDailyTruckTripList for adate1. This result uses different
    ''' column names (Trips, CarID, Carnumber, TripStatus) from the TruckTrips table read elsewhere,
    ''' and the vehicle is built from both CarID and Carnumber.
    ''' </summary>
    Public Function selectTruckTripList(ByVal adate1 As Date) As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectDailyTruckTripList"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pdate", adate1)
                    Dim re As MySqlDataReader = .ExecuteReader
                    Dim al As New ArrayList
                    Do While re.Read
                        Dim ld As New TruckTrip(re.Item("TruckTripid"), re.Item("Trips"), New logcompanyvehicle(re.Item("CarID"), re.Item("Carnumber")), _
                                                re.Item("TripStatus"), re.Item("Location"), re.Item("TripDate"), _
                                                New User(re.Item("userid")))
                        al.Add(ld)
                    Loop
                    re.Close()
                    Return al
                End With
            End If
        Catch ex As Exception
            ' There is no Return here. After the message, control leaves the Try and reaches
            ' Return Nothing.
            MsgBox(ex.Message, , "TruckTrip List")
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Updates the row identified by TruckTripid through editTruckTrip. The parameter names
    ''' (pVehicle, pTruckTrip, pTruckStatus) differ from addTruckTrip's and must match this
    ''' procedure's declaration.
    ''' </summary>
    Public Function editTruckTrip() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editTruckTrip"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pTruckTripid", TruckTripid)
                    .Parameters.AddWithValue("pVehicle", Vehicle.vehicleid)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pTruckTrip", Trips)
                    .Parameters.AddWithValue("pTripDate", TripDate)
                    .Parameters.AddWithValue("pLocation", Location)
                    .Parameters.AddWithValue("pTruckStatus", TruckStatus)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Lists the trips of this object's user between DateFrom and DateTo through
    ''' selectuserTruckTrip; of the object's own fields, only user is read. Returns Nothing on
    ''' failure.
    ''' </summary>
    Public Function selectTruckTripbyid(DateFrom As Date, DateTo As Date) As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandText = "selectuserTruckTrip"
                    .Parameters.Clear()
                    .CommandType = CommandType.StoredProcedure
                    With .Parameters
                        .AddWithValue("puserid", user.userid)
                        .AddWithValue("pdatefrom", DateFrom)
                        .AddWithValue("pdateto", DateTo)
                    End With
                    Dim al As New ArrayList
                    Dim re As MySqlDataReader = .ExecuteReader
                    Do While re.Read
                        Dim ld As New TruckTrip(re.Item("TruckTripid"), re.Item("TruckTrip"), New logcompanyvehicle(re.Item("Vehicle")),
                                                re.Item("TruckStatus"), re.Item("Location"), re.Item("TripDate"),
                                                New User(re.Item("userid")))
                        al.Add(ld)
                    Loop
                    re.Close()
                    Return al
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists the user's trips on the calendar day of TripDate; date() on both sides drops the time,
    ''' so any time on that day matches.
    ''' </summary>
    Public Function selecttodayuserReport() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    ' TripDate is written as yyyy-MM-dd text and userid is concatenated into the
                    ' SQL, so this command binds no parameters of its own.
                    .CommandText = "select * from TruckTrips where date(TripDate) = date('" & TripDate.ToString("yyyy-MM-dd") & "') and userid = " & user.userid
                    .CommandType = CommandType.Text
                    Dim al As New ArrayList
                    Dim re As MySqlDataReader = .ExecuteReader
                    Do While re.Read
                        Dim ld As New TruckTrip(re.Item("TruckTripid"), re.Item("TruckTrip"), New logcompanyvehicle(re.Item("Vehicle")),
                                                re.Item("TruckStatus"), re.Item("Location"), re.Item("TripDate"),
                                                New User(re.Item("userid")))
                        al.Add(ld)
                    Loop
                    re.Close()
                    Return al
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns, as a string, the total expenseamount in pettycashtransactions paid to this user on
    ''' TripDate's day. SUM over no matching rows gives NULL, which is turned into 0, so an empty
    ''' day yields "0"; a failure yields Nothing.
    ''' </summary>
    Public Function selectVehicle() As String
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandText = "select sum(expenseamount) amount from pettycashtransactions where date(expensedate) = ('" & TripDate.ToString("yyyy-MM-dd") & "') and recipientid = " & user.userid
                    .CommandType = CommandType.Text
                    ' Starts as "0" through VB's implicit Integer-to-String conversion, so "0" is
                    ' returned if no row is read.
                    Dim amt As String = 0
                    Dim re As MySqlDataReader = .ExecuteReader
                    Do While re.Read
                        amt = IIf(re.Item("amount") Is DBNull.Value, 0, re.Item("amount"))
                    Loop
                    re.Close()
                    Return amt
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' This parameterless overload runs selectPettyCashTruckTrip without adding or clearing
    ''' parameters, and fills each TruckTrip with only its id, vehicle and status.
    ''' </summary>
    Public Function selectTruckTripbyid() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandText = "selectPettyCashTruckTrip"
                    .CommandType = CommandType.StoredProcedure
                    With .Parameters
                    End With
                    Dim al As New ArrayList
                    Dim re As MySqlDataReader = .ExecuteReader
                    Do While re.Read
                        ' The skipped second argument leaves Trips at 0; location, date and user
                        ' keep their constructor defaults.
                        Dim ld As New TruckTrip(re.Item("TruckTripid"), , New logcompanyvehicle(re.Item("Vehicle")), re.Item("TruckStatus"))
                        al.Add(ld)
                    Loop
                    re.Close()
                    Return al
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Deletes the row with this TruckTripid, returning 1 on success and 0 after a reported error.
    ''' When connect() returns False no Return is reached, so the function yields Integer's default,
    ''' also 0.
    ''' </summary>
    Public Function deleteTruckTrip() As Integer
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteTruckTrip"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pTruckTripid", TruckTripid)
                    .ExecuteNonQuery()
                End With
                Return 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function
End Class
