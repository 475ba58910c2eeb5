' Moves tracking events for a norrarix record between instances of this class and a MySQL
' database. Each instance holds one event (name, status, date, details, location, user, employee),
' and its methods send those fields to stored procedures or SQL text, then build new instances
' from the rows read back. Every database method runs only when connect() returns True, uses the
' connection _cn, and closes that connection and disposes its command in Finally, so _cn is closed
' again after every call. Most methods report an exception in a message box and return Nothing,
' False or 0 instead of rethrowing it.
Imports MySql.Data.MySqlClient
Imports System.Globalization
''' <summary>
''' Marked Serializable, so serializing an instance also serializes its norrarix, User and employee
''' fields, and their types must be serializable for that to succeed.
''' </summary>
<Serializable()> Public Class norrarixtracking
    Private _norrarixtrackingid As Integer
    Private _norrarix As norrarix
    Private _eventname As String
    Private _eventstatus As String
    Private _location As String
    Private _trackingdate As Date
    Private _details As String
    ''' <summary>
    ''' Has no setter, so it is set only by the constructor (default 1) and by addnorrarixtracking2,
    ''' which copies in the value of the procedure's pinside output parameter.
    ''' </summary>
    Private _inside As Int16
    Private _user As User
    Private _employee As employee
    Public Property Employee As employee
        Set(value As employee)
            _employee = value
        End Set
        Get
            Return _employee
        End Get
    End Property
    Public Property norrarixtrackingid As Integer
        Set(value As Integer)
            _norrarixtrackingid = value
        End Set
        Get
            Return _norrarixtrackingid
        End Get
    End Property
    Public Property norrarix As norrarix
        Set(value As norrarix)
            _norrarix = value
        End Set
        Get
            Return _norrarix
        End Get
    End Property
    ''' <summary>
    ''' The setter and getter both uppercase the text, so passing Nothing throws a
    ''' NullReferenceException. The constructor always sets a value through this property, so the
    ''' field starts as at least an empty string.
    ''' </summary>
    Public Property eventname As String
        Set(value As String)
            _eventname = value.ToUpper
        End Set
        Get
            Return _eventname.ToUpper
        End Get
    End Property
    Public Property User As User
        Set(value As User)
            _user = value
        End Set
        Get
            Return _user
        End Get
    End Property
    ''' <summary>
    ''' Uses the same uppercase rule as eventname. details follows the same rule too, so callers
    ''' always read these values in upper case.
    ''' </summary>
    Public Property eventstatus As String
        Set(value As String)
            _eventstatus = value.ToUpper
        End Set
        Get
            Return _eventstatus.ToUpper
        End Get
    End Property
    Public Property trackingdate As Date
        Set(value As Date)
            _trackingdate = value
        End Set
        Get
            Return _trackingdate
        End Get
    End Property
    Public Property details As String
        Set(value As String)
            _details = value.ToUpper
        End Set
        Get
            Return _details.ToUpper
        End Get
    End Property
    ''' <summary>
    ''' Unlike eventname, eventstatus and details, location is stored and returned exactly as given.
    ''' </summary>
    Public Property location As String
        Set(value As String)
            _location = value
        End Set
        Get
            Return _location
        End Get
    End Property
    Public ReadOnly Property inside As Int16
        Get
            Return _inside
        End Get
    End Property
    ''' <summary>
    ''' Joins the stored fields directly, with status first and name in parentheses: status "A" and
    ''' name "B" give "A (B)". Both fields were uppercased when set.
    ''' </summary>
    Public ReadOnly Property EventStatus1 As String
        Get
            Return _eventstatus + " (" + _eventname + ")"
        End Get
    End Property

    ''' <summary>
    ''' Every argument is optional. Text values go through the property setters and are uppercased,
    ''' apart from location. Leaving out ptrackingdate gives Date's default value, and leaving out
    ''' pinside gives 1.
    ''' </summary>
    Public Sub New(Optional ByVal pnorrarixtrackingid As Integer = 0, Optional ByVal pnorrarix As norrarix = Nothing, Optional ByVal peventname As String = "", Optional ByVal peventstatus As String = "", Optional ByVal ptrackingdate As Date = Nothing, Optional ByVal pdetails As String = "", Optional ByVal plocation As String = "", Optional ByVal pinside As Int16 = 1, Optional ByVal puser As User = Nothing, Optional ByVal pEmployee As employee = Nothing)
        _norrarixtrackingid = pnorrarixtrackingid
        _norrarix = pnorrarix
        eventname = peventname
        eventstatus = peventstatus
        location = plocation
        trackingdate = ptrackingdate
        details = pdetails
        location = plocation
        _inside = pinside
        User = puser
        Me.Employee = pEmployee
    End Sub
    ''' <summary>
    ''' Sends only the norrarix id to the addnorrarixtracking procedure and builds the returned
    ''' event from the row it reads back. Because of CommandBehavior.SingleRow, at most one row is
    ''' read.
    ''' </summary>
    Public Function addnorrarixtracking() As norrarixtracking
        Dim cmd As New MySqlCommand
        Dim ti = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addnorrarixtracking"
                    ' norrarix must be set before this call. Otherwise reading norrarixid throws,
                    ' and the message box reports the error.
                    .Parameters.AddWithValue("pnorrarixid", norrarix.norrarixid)
                    Dim reader As MySqlDataReader
                    reader = .ExecuteReader(CommandBehavior.SingleRow)
                    While reader.Read()
                        ' A null status becomes an empty string, while null details or location
                        ' become a single space. inside is always 1 here, whatever the database
                        ' holds.
                        Dim trackAdded As New norrarixtracking(reader("trackingid"), New norrarix(reader("norrarixid")), reader("eventname"), IIf(reader("eventstatus") Is DBNull.Value, "", reader("eventstatus")), reader("trackingdate"), IIf(reader("details") Is DBNull.Value, " ", reader("details")), IIf(reader("location") Is DBNull.Value, " ", reader("location")), 1)
                        ' Returning inside the loop skips reader.Close below, but the Finally
                        ' block still closes the connection.
                        Return trackAdded
                    End While
                    reader.Close()
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached when connect() returns False or the procedure returns no row.
        Return Nothing
    End Function
    ''' <summary>
    ''' Records a status event against the oceanmaster of this event's norrarix. Only the master id,
    ''' eventname and eventstatus are sent, and True means the procedure ran without an exception.
    ''' </summary>
    Function addomastertracking() As Boolean
        Dim cmd As New MySqlCommand
        Dim ti = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addoceanmastertracking"
                    ' norrarix and its oceanmaster must both be set, or the call fails and the
                    ' message box reports it.
                    .Parameters.AddWithValue("pmasterid", norrarix.oceanmaster.oceanmasterid)
                    .Parameters.AddWithValue("peventname", eventname)
                    .Parameters.AddWithValue("pstatus", eventstatus)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Inserts this event through addnorrarixtracking1, sending every field plus the user id. If
    ''' connect() returns False, no Return runs and the Boolean function yields its default, False.
    ''' </summary>
    Function addnorrarixtracking1() As Boolean
        Dim cmd As New MySqlCommand
        Dim ti = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addnorrarixtracking1"
                    .Parameters.AddWithValue("pnorrarixid", norrarix.norrarixid)
                    .Parameters.AddWithValue("peventname", eventname)
                    .Parameters.AddWithValue("peventstatus", eventstatus)
                    .Parameters.AddWithValue("plocation", location)
                    .Parameters.AddWithValue("ptrackingdate", trackingdate)
                    .Parameters.AddWithValue("ptrackingdetails", details)
                    ' User must be set. Otherwise the exception lands in the Catch block, and the
                    ' method returns False after the message box.
                    .Parameters.AddWithValue("pUserID", User.userid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Inserts the event and returns the row the procedure reads back, with inside taken from the
    ''' output parameter. Returns Nothing if no row comes back or the call fails.
    ''' </summary>
    Function addnorrarixtracking2() As norrarixtracking
        Dim cmd As New MySqlCommand
        Dim ti = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' This calls the same procedure as addnorrarixtracking1, but sends no user
                    ' id and adds the pinside output parameter. The value read from that parameter
                    ' becomes the returned event's inside.
                    .CommandText = "addnorrarixtracking1"
                    .Parameters.AddWithValue("pnorrarixid", norrarix.norrarixid)
                    .Parameters.AddWithValue("peventname", eventname)
                    .Parameters.AddWithValue("peventstatus", eventstatus)
                    .Parameters.AddWithValue("plocation", location)
                    .Parameters.AddWithValue("ptrackingdate", trackingdate)
                    .Parameters.AddWithValue("ptrackingdetails", details)
                    ' An Int16 output parameter whose value the procedure sets during the call.
                    .Parameters.Add("pinside", MySqlDbType.Int16)
                    .Parameters("pinside").Direction = ParameterDirection.Output
                    Dim reader As MySqlDataReader
                    reader = .ExecuteReader(CommandBehavior.SingleRow)
                    Dim trackAdded As norrarixtracking = Nothing
                    While reader.Read()
                        trackAdded = New norrarixtracking(reader("trackingid"), New norrarix(reader("norrarixid")), reader("eventname"), IIf(reader("eventstatus") Is DBNull.Value, "", reader("eventstatus")), reader("trackingdate"), IIf(reader("details") Is DBNull.Value, " ", reader("details")), IIf(reader("location") Is DBNull.Value, " ", reader("location")), 1)
                    End While
                    ' The reader is closed before pinside is read, because ADO.NET fills output
                    ' parameter values only once the reader is closed.
                    reader.Close()
                    If trackAdded IsNot Nothing Then
                        trackAdded._inside = .Parameters("pinside").Value
                    End If
                    Return trackAdded
                End With
            End If
        Catch ex As MySqlException
            ' MySQL error 1062 is a duplicate-key violation, reported here as an event already
            ' entered. Every other MySqlException number returns Nothing with no message.
            Select Case ex.Number
                Case 1062
                    MsgBox("Tracking event already entered", MsgBoxStyle.Information, "Event Entered")
            End Select
            Return Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Searches the tracking rows for one hseID by matching each space-separated word of sql
    ''' against the bill of lading, event name and event status. A row matches when any word appears
    ''' in any of the three fields. Returns Nothing on any failure, with no message.
    ''' </summary>
    Function searchnorrarixtracking(ByVal sql As String, ByVal hseID As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    Dim fragment As String = "" 'separator between the groups of conditions of each token
                    Dim allVals As String = "" 'separator between the conditions of one token
                    Dim rowVals As String = "" 'we will build up the where clause in this variable
                    Dim fields() As String = {"oh.billoflading", "oht.eventname", "oht.eventstatus"}
                    ' Extra spaces are dropped. Only a blank search yields an empty token, whose
                    ' pattern "%%" matches every non-null value.
                    Dim tokens() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim tokenIndex As Integer = 0
                    For Each token As String In tokens
                        rowVals += fragment
                        allVals = ""
                        For Each field As String In fields
                            rowVals += allVals
                            ' For the search "ab 7", the loops build "oh.billoflading like @token0
                            ' or oht.eventname like @token0 or oht.eventstatus like @token0) or
                            ' (oh.billoflading like @token1 or ..." with one parameter per word.
                            rowVals = rowVals + field + " like @token" + tokenIndex.ToString
                            allVals = " or "
                        Next
                        ' The word is wrapped in % wildcards, so "ab" becomes "%ab%" and matches
                        ' any value containing it.
                        .Parameters.AddWithValue("@token" + tokenIndex.ToString, "%" + token + "%")
                        tokenIndex += 1
                        ' From the second word on, this closes the previous group and opens the
                        ' next one, so the groups are combined with OR.
                        fragment = ") or ("
                    Next
                    ' The outer "((" and "))" close the first and last groups. The norrarix join
                    ' and the hseID filter are combined with AND, so they apply to every group.
                    rowVals = "select * from norrarixtrackings oht,norrarixs oh where oht.norrarixid = oh.norrarixid and oht.oceanhoseid = " & hseID & " and ((" & rowVals & "))"
                    .CommandText = rowVals
                    .CommandType = CommandType.Text
                    Dim al As New ArrayList
                    Dim hwbtracking As norrarixtracking
                    Dim reader As MySqlDataReader
                    reader = .ExecuteReader
                    While reader.Read()
                        ' Search results carry no location or user. location stays an empty string
                        ' and inside stays 1.
                        hwbtracking = New norrarixtracking(reader("trackingid"), New norrarix(reader("norrarixid")), reader("eventname"), IIf(reader("eventstatus") Is DBNull.Value, "", reader("eventstatus")), reader("trackingdate"), IIf(reader("details") Is DBNull.Value, " ", reader("details")))
                        al.Add(hwbtracking)
                    End While
                    reader.Close()
                    Return al
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Returned when connect() is False or after any exception, which is swallowed.
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists the tracking events of this event's norrarix through the selectnorrarixtracking
    ''' procedure, returning an ArrayList of new instances, or Nothing on failure.
    ''' </summary>
    Function selectnorrarixtracking() As ArrayList
        Dim reader As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .Parameters.AddWithValue("pnorrarixid", norrarix.norrarixid)
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectnorrarixtracking" 'showing data in a grid
                    reader = .ExecuteReader
                    Dim al As New ArrayList
                    Dim norrarixtrack As norrarixtracking
                    While reader.Read
                        ' The id comes from column "trackid". Each row's norrarix gets the id and
                        ' housebilloflading, and the User is built from userid and Fullname.
                        ' location is left empty and inside keeps its default of 1.
                        norrarixtrack = New norrarixtracking(reader("trackid"), New norrarix(reader("norrarixid"), Nothing, "", Nothing, reader("housebilloflading")), reader("eventname"), IIf(reader("eventstatus") Is DBNull.Value, "", reader("eventstatus")), reader("trackingdate"), IIf(reader("details") Is DBNull.Value, " ", reader("details")), "", , New User(reader("userid"), reader("Fullname")))
                        al.Add(norrarixtrack)
                    End While
                    reader.Close()

                    Return al
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists this norrarix's events with a plain SELECT in which the id is concatenated into the
    ''' text.
    ''' </summary>
    Function selecthousetracking() As ArrayList
        Dim reader As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .Parameters.AddWithValue("pnorrarixid", norrarix.norrarixid)
                    .CommandType = CommandType.Text
                    .CommandText = "select norrarixid,eventname,eventstatus,trackingdate,details from norrarixtracking where norrarixid = " & norrarix.norrarixid
                    reader = .ExecuteReader
                    Dim al As New ArrayList
                    Dim norrarixtrack As norrarixtracking
                    While reader.Read
                        ' The query returns no tracking id, so every instance gets 0, and its
                        ' norrarix carries only the id.
                        norrarixtrack = New norrarixtracking(0, New norrarix(reader("norrarixid"), Nothing, "", Nothing, ""), reader("eventname"), IIf(reader("eventstatus") Is DBNull.Value, "", reader("eventstatus")), reader("trackingdate"), IIf(reader("details") Is DBNull.Value, " ", reader("details")))
                        al.Add(norrarixtrack)
                    End While
                    reader.Close()
                    Return al
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Gets the current event of this norrarix from the presenthousetracking procedure, keeping
    ''' only the event name.
    ''' </summary>
    Function selectpresenthousetracking() As norrarixtracking
        Dim reader As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .Parameters.AddWithValue("phouseid", norrarix.norrarixid)
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "presenthousetracking"
                    reader = .ExecuteReader
                    Dim al As New ArrayList
                    Dim norrarixtrack As norrarixtracking
                    While reader.Read
                        ' A null eventname becomes "Expected", which the setter stores as
                        ' "EXPECTED". Status and details are empty, and the date is Date's
                        ' default.
                        norrarixtrack = New norrarixtracking(0, Nothing, IIf(reader("eventname") Is DBNull.Value, "Expected", reader("eventname")), "", Nothing, "")
                    End While
                    reader.Close()
                    ' When several rows come back, the loop keeps only the last one. When there
                    ' are none, norrarixtrack was never assigned and Nothing is returned.
                    Return norrarixtrack
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Gets the current status of the given master id through presentmastertracking.
    ''' </summary>
    Function selectpresentmastertracking(ByVal masterid As Integer) As norrarixtracking
        Dim reader As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .Parameters.AddWithValue("pmasterid", masterid)
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "presentmastertracking"
                    reader = .ExecuteReader
                    Dim al As New ArrayList
                    Dim norrarixtrack As norrarixtracking
                    While reader.Read
                        ' The eventstatus column is passed as the third constructor argument, so
                        ' the value ends up in eventname, uppercased, with "EXPECTED" for null.
                        ' eventstatus itself is left empty.
                        norrarixtrack = New norrarixtracking(0, Nothing, IIf(reader("eventstatus") Is DBNull.Value, "Expected", reader("eventstatus")))
                    End While
                    reader.Close()
                    Return norrarixtrack
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists the status history of this norrarix's oceanmaster, oldest first. Each item carries
    ''' only eventstatus and the mastertrackingdate. Exceptions are swallowed and return Nothing.
    ''' </summary>
    Function selectoceanmastertracking() As ArrayList
        Dim reader As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' norrarix and its oceanmaster must both be set. The master id is concatenated
                    ' into the SQL text.
                    .CommandText = "select * from oceanmastertracking where oceanmasterid = " & norrarix.oceanmaster.oceanmasterid & " order by mastertrackingdate asc"
                    reader = .ExecuteReader
                    Dim al As New ArrayList
                    Dim norrarixtrack As norrarixtracking
                    While reader.Read
                        norrarixtrack = New norrarixtracking(0, Nothing, "", IIf(reader("eventstatus") Is DBNull.Value, "", reader("eventstatus")), reader("mastertrackingdate"))
                        al.Add(norrarixtrack)
                    End While
                    reader.Close()
                    Return al
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Sends the norrarix id, event name, status, date and details to editnorrarixtracking. It
    ''' returns True when the procedure runs and False on any exception, showing no message.
    ''' </summary>
    Function editnorrarixtracking() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editnorrarixtracking"
                    .Parameters.AddWithValue("pnorrarixid", norrarix.norrarixid)
                    .Parameters.AddWithValue("peventname", eventname)
                    .Parameters.AddWithValue("peventstatus", eventstatus)
                    .Parameters.AddWithValue("ptrackingdate", trackingdate)
                    .Parameters.AddWithValue("pdetails", details)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Removes an event identified by the norrarix id and eventname. It returns 1 when the
    ''' procedure ran without an exception and 0 otherwise, so callers get a flag rather than a
    ''' count of deleted rows.
    ''' </summary>
    Function deletenorrarixtracking() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletenorrarixtracking"
                    .Parameters.AddWithValue("phouseid", norrarix.norrarixid)
                    .Parameters.AddWithValue("peventname", eventname)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function
End Class
