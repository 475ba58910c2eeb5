' Holds one container's stay at a terminal, with its booking, client, log entry and dates, and
' moves that record to and from MySQL stored procedures. Each instance owns one MySqlCommand that
' every method reuses. A method calls connect(), binds the command to _cn, names a procedure,
' fills parameters from the instance's properties or its own arguments, and then runs it. Write
' methods report success as True or 1, and read methods turn each result row into a new
' terminalContainer or booking inside an ArrayList. Any exception is shown in a message box and
' becomes False, 0 or Nothing, and every method closes the command's connection in its Finally
' block.
Imports MySql.Data.MySqlClient
Imports System.Globalization
' Title: terminalcontainer Business Logic
' Date:  October 5, 2011

<Serializable>
Public Class terminalContainer
    ''' <summary>
    ''' Key of the record: editterminalContainer and deleteterminalContainer send it, and the read
    ''' methods fill it from the terminalContainerID column.
    ''' </summary>
    Dim _terminalContainerID As Integer
    ''' <summary>
    ''' Stored as Integer although the NumberBooked property is Decimal, so a value set through the
    ''' property is rounded to a whole number, half to even: 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Dim _NumberBooked As Integer
    ''' <summary>
    ''' Set through the constructor or from the ActualDateOut column when rows are read; neither
    ''' addterminalContainer nor editterminalContainer sends it.
    ''' </summary>
    Dim _ActualDateOut As Date
    ''' <summary>
    ''' Backing value for the untyped BookingTotalpaid property; anything assigned to that property
    ''' is converted to Decimal on the way in.
    ''' </summary>
    Dim _bookingtotalpaid As Decimal
    Dim _client As client
    ''' <summary>
    ''' Held in upper case, because both the setter and the getter apply ToUpper.
    ''' </summary>
    Dim _terminalContainerDetails As String
    Dim _booking As booking

    ''' <summary>
    ''' AddContainerBL needs this, because it sends the bookingid. The read methods fill it with a
    ''' booking built from the BookingID, BookedClientID, BookedClient and BookingNumber columns.
    ''' </summary>
    Public Property Booking As booking
        Get
            Return _booking
        End Get
        Set(value As booking)
            _booking = value
        End Set
    End Property
    ''' <summary>
    ''' Uppercased on write and again on read, so "abc" goes in and "ABC" comes out. The
    ''' constructor's empty-string default gives the field a value from the start.
    ''' </summary>
    Public Property terminalContainerDetails As String
        Get
            Return _terminalContainerDetails.ToUpper
        End Get
        Set(value As String)
            _terminalContainerDetails = value.ToUpper
        End Set
    End Property
    Public Property terminalContainerID As Integer
        Get
            Return _terminalContainerID
        End Get
        Set(value As Integer)
            _terminalContainerID = value
        End Set
    End Property
    ''' <summary>
    ''' Exposed as Decimal but kept in an Integer field. The three methods that build
    ''' terminalContainer objects from rows pass 0 here, and addterminalContainer sends the rounded
    ''' value.
    ''' </summary>
    Public Property NumberBooked As Decimal
        Get
            Return _NumberBooked
        End Get
        Set(value As Decimal)
            _NumberBooked = value
        End Set
    End Property

    Public Property ActualDateOut As Date
        Get
            Return _ActualDateOut
        End Get
        Set(value As Date)
            _ActualDateOut = value
        End Set
    End Property

    ''' <summary>
    ''' Its clientid is sent by the add, edit, by-client and bill-of-lading calls; the property is
    ''' named myClient while its field is _client.
    ''' </summary>
    Public Property myClient As client
        Get
            Return _client
        End Get
        Set(value As client)
            _client = value
        End Set
    End Property
    ''' <summary>
    ''' Its LogID is sent by add, edit and AddContainerBL, and by the parameterless
    ''' selectbookingbyid, which passes it as pexpenseid.
    ''' </summary>
    Public Property LogBook As LogBook
    ''' <summary>
    ''' Declared without a type, so it reads and writes Object. The setter converts to Decimal, and
    ''' a value that cannot convert raises an error at the assignment.
    ''' </summary>
    Public Property BookingTotalpaid
        Get
            Return _bookingtotalpaid
        End Get
        Set(value)
            _bookingtotalpaid = value
        End Set
    End Property

    Public Property User As User

    ''' <summary>
    ''' Sent as pExpectedDateOut on insert but as pLoadingDate on edit.
    ''' </summary>
    Public Property ExpectedDateOut As Date
    Public Property DateIn As Date
    ''' <summary>
    ''' Supplies shipmentcontainerid to insert, edit, AddContainerBL and both paid/unpaid queries,
    ''' and supplies containerStatus to edit.
    ''' </summary>
    Public Property Container As shipmentcontainer
    Public Property terminal As terminal
    ''' <summary>
    ''' One command per instance, shared by every method. Its Parameters collection carries over
    ''' between calls, which is why most methods clear it before adding their own.
    ''' </summary>
    Private _cm As New MySqlCommand

    ''' <summary>
    ''' Every argument is optional, so New terminalContainer() gives an empty record with ID 0 and
    ''' Nothing for all related objects. The assignments go through the properties, so NumberBooked
    ''' is rounded and the details are uppercased here too.
    ''' </summary>
    Sub New(Optional pterminalContainerID As Integer = 0, Optional pNumberBooked As Decimal = Nothing, Optional pActualDateOut As Date = Nothing, Optional pcontainer As shipmentcontainer = Nothing, Optional plogBook As LogBook = Nothing, Optional puser As User = Nothing, Optional pExpectedDateOut As Date = Nothing, Optional pDateIn As Date = Nothing, Optional pterminal As terminal = Nothing, Optional pClient As client = Nothing, Optional pterminalContainerDetails As String = "", Optional pBooking As booking = Nothing)
        terminalContainerID = pterminalContainerID
        NumberBooked = pNumberBooked
        Container = pcontainer
        LogBook = plogBook
        User = puser
        ExpectedDateOut = pExpectedDateOut
        DateIn = pDateIn
        ActualDateOut = pActualDateOut
        terminal = pterminal
        myClient = pClient
        terminalContainerDetails = pterminalContainerDetails
        Booking = pBooking
    End Sub
    ''' <summary>
    ''' Inserts a new record through the addterminalContainer procedure. The terminal, Container,
    ''' User, LogBook and myClient properties must all be set, since each supplies an id; if one is
    ''' Nothing, the exception is caught and reported and the method returns False. It returns True
    ''' only when connect() succeeds and the procedure runs.
    ''' </summary>
    Function addterminalContainer() As Boolean
        Dim txtInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addterminalContainer"
                    ' Clearing first removes any parameters left on the shared command by an
                    ' earlier call on this instance.
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pNumberBooked", NumberBooked)
                    .Parameters.AddWithValue("pterminalID", terminal.terminalid)
                    .Parameters.AddWithValue("pcontainerid", Container.shipmentcontainerid)
                    .Parameters.AddWithValue("puserid", User.userid)
                    .Parameters.AddWithValue("pExpectedDateOut", ExpectedDateOut)
                    .Parameters.AddWithValue("pDateIn", DateIn)
                    .Parameters.AddWithValue("plogID", LogBook.LogID)
                    .Parameters.AddWithValue("pClientID", myClient.clientid)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Parameters are cleared again after the call whether it succeeded or failed, and the
            ' connection is closed on every path.
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        ' Reached only when connect() returns False.
        Return False
    End Function

    ''' <summary>
    ''' Reads every record from selectterminalContainers, which takes no parameters. Returns an
    ''' empty list when there are no rows, and Nothing when connect() fails or an exception is
    ''' raised.
    ''' </summary>
    Function selectterminalContainers() As ArrayList
        Dim lreader As MySqlDataReader
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectterminalContainers"
                    lreader = .ExecuteReader
                End With
                Dim mylist As New ArrayList
                Dim myterminalContainer As terminalContainer
                While lreader.Read
                    ' Each row becomes a terminalContainer with NumberBooked 0 and User Nothing,
                    ' plus nested objects: the container with its number and status, the log
                    ' entry, the terminal, the owning client, and a booking whose own client comes
                    ' from BookedClientID and BookedClient. The terminalCompanyDetails column goes
                    ' into the details property and is uppercased there.
                    myterminalContainer = New terminalContainer(lreader.Item("terminalContainerID"), 0, lreader.Item("ActualDateOut"), New shipmentcontainer(lreader.Item("containerID"), Nothing, lreader.Item("ContainerNumber"), "", 0, Nothing, "", lreader.Item("Containerstatus")), New LogBook(lreader.Item("logID")), Nothing, lreader.Item("ExpectedDateOut"), lreader.Item("DateIn"), New terminal(lreader.Item("terminalID"), lreader.Item("terminalName")), New client(lreader.Item("ClientID"), lreader.Item("ClientName")), lreader.Item("terminalCompanyDetails"), New booking(lreader.Item("BookingID"), Nothing, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, New client(lreader.Item("BookedClientID"), lreader.Item("BookedClient")), lreader.Item("BookingNumber")))
                    mylist.Add(myterminalContainer)
                End While
                ' The reader is closed only on this path; on an exception, the Finally block
                ' closes the connection instead.
                lreader.Close()
                Return mylist
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Same row mapping as selectterminalContainers, limited to the clientid of myClient, which
    ''' must be set before the call.
    ''' </summary>
    Function selectterminalContainersByClientID() As ArrayList
        Dim lreader As MySqlDataReader
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectterminalContainersByClientID"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pClientID", myClient.clientid)
                    lreader = .ExecuteReader
                End With
                Dim mylist As New ArrayList
                Dim myterminalContainer As terminalContainer
                While lreader.Read
                    myterminalContainer = New terminalContainer(lreader.Item("terminalContainerID"), 0, lreader.Item("ActualDateOut"), New shipmentcontainer(lreader.Item("containerID"), Nothing, lreader.Item("ContainerNumber"), "", 0, Nothing, "", lreader.Item("Containerstatus")), New LogBook(lreader.Item("logID")), Nothing, lreader.Item("ExpectedDateOut"), lreader.Item("DateIn"), New terminal(lreader.Item("terminalID"), lreader.Item("terminalName")), New client(lreader.Item("ClientID"), lreader.Item("ClientName")), lreader.Item("terminalCompanyDetails"), New booking(lreader.Item("BookingID"), Nothing, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, New client(lreader.Item("BookedClientID"), lreader.Item("BookedClient")), lreader.Item("BookingNumber")))
                    mylist.Add(myterminalContainer)
                End While
                lreader.Close()
                Return mylist
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same row mapping again, limited to the terminalid of the terminal property, which must be
    ''' set before the call.
    ''' </summary>
    Function selectterminalContainersbyterminalID() As ArrayList
        Dim lreader As MySqlDataReader
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectterminalContainersbyterminalID"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pterminalID", terminal.terminalid)
                    lreader = .ExecuteReader
                End With
                Dim mylist As New ArrayList
                Dim myterminalContainer As terminalContainer
                While lreader.Read
                    myterminalContainer = New terminalContainer(lreader.Item("terminalContainerID"), 0, lreader.Item("ActualDateOut"), New shipmentcontainer(lreader.Item("containerID"), Nothing, lreader.Item("ContainerNumber"), "", 0, Nothing, "", lreader.Item("Containerstatus")), New LogBook(lreader.Item("logID")), Nothing, lreader.Item("ExpectedDateOut"), lreader.Item("DateIn"), New terminal(lreader.Item("terminalID"), lreader.Item("terminalName")), New client(lreader.Item("ClientID"), lreader.Item("ClientName")), lreader.Item("terminalCompanyDetails"), New booking(lreader.Item("BookingID"), Nothing, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, New client(lreader.Item("BookedClientID"), lreader.Item("BookedClient")), lreader.Item("BookingNumber")))
                    mylist.Add(myterminalContainer)
                End While
                lreader.Close()
                Return mylist
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists booking objects for the container in Container, each built from four columns. The
    ''' local _booking shadows the field of the same name, so the instance's Booking property is not
    ''' changed.
    ''' </summary>
    Function selectunpaidbookings() As ArrayList
        Dim lreader As MySqlDataReader
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectunpaidbookings"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pcontainerid", Container.shipmentcontainerid)
                    lreader = .ExecuteReader
                End With
                Dim mylist As New ArrayList
                Dim _booking As booking
                While lreader.Read
                    _booking = New booking(lreader.Item("terminalContainerID"), lreader.Item("NumberBooked"), lreader.Item("bookingtotalpaid"), lreader.Item("ActualDateOut"))
                    mylist.Add(_booking)
                End While
                lreader.Close()
                Return mylist
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same shape as selectunpaidbookings: it calls selectpaidunpaidbookings with the same
    ''' container id and uses the same four-column booking mapping.
    ''' </summary>
    Function selectpaidunpaidbookings() As ArrayList
        Dim lreader As MySqlDataReader
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpaidunpaidbookings"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pcontainerid", Container.shipmentcontainerid)
                    lreader = .ExecuteReader
                End With
                Dim mylist As New ArrayList
                Dim _booking As booking
                While lreader.Read
                    _booking = New booking(lreader.Item("terminalContainerID"), lreader.Item("NumberBooked"), lreader.Item("bookingtotalpaid"), lreader.Item("ActualDateOut"))
                    mylist.Add(_booking)
                End While
                lreader.Close()
                Return mylist
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Passes adate1 as pdatefrom and adate2 as pdateto to selectbookingList, and maps each row to
    ''' a booking from five columns, including container and containertype.
    ''' </summary>
    Function selectbookingList(adate1 As Date, adate2 As Date) As ArrayList
        Dim lreader As MySqlDataReader
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectbookingList"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pdatefrom", adate1)
                    .Parameters.AddWithValue("pdateto", adate2)
                    lreader = .ExecuteReader
                End With
                Dim mylist As New ArrayList
                Dim mybookings As booking
                While lreader.Read
                    mybookings = New booking(lreader.Item("terminalContainerID"), lreader.Item("ActualDateOut"), lreader.Item("NumberBooked"), lreader.Item("container"), lreader.Item("containertype"))
                    mylist.Add(mybookings)
                End While
                lreader.Close()
                Return mylist
            End If

        Catch ex As Exception
            ' The message is shown under a "booking List" caption, and the method then falls
            ' through to Return Nothing.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "booking List")
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Updates the record identified by terminalContainerID. It sends the details, the container's
    ''' status and id, the client id, DateIn, LogID, and ExpectedDateOut under the name
    ''' pLoadingDate; NumberBooked, ActualDateOut and the terminal are not sent. Returns True on
    ''' success, and False on an exception or when connect() fails.
    ''' </summary>
    Function editterminalContainer() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editterminalContainer"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pterminalContainerID", terminalContainerID)
                    .Parameters.AddWithValue("pDetails", terminalContainerDetails)
                    .Parameters.AddWithValue("pContainerStatus", Container.containerStatus)
                    .Parameters.AddWithValue("pContainerID", Container.shipmentcontainerid)
                    .Parameters.AddWithValue("pClientID", myClient.clientid)
                    .Parameters.AddWithValue("pDateIn", DateIn)
                    .Parameters.AddWithValue("pLoadingDate", ExpectedDateOut)
                    .Parameters.AddWithValue("pLogID", LogBook.LogID)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Sends a bill of lading and a booking number, both uppercased, to the AddBookingBL procedure,
    ''' along with the ids of Booking, User, myClient, Container and LogBook. Each of those must be
    ''' set, or the resulting exception is reported and False is returned.
    ''' </summary>
    Function AddContainerBL(bl As String, bkNo As String) As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddBookingBL"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pBookingID", Booking.bookingid)
                    .Parameters.AddWithValue("pUserID", User.userid)
                    .Parameters.AddWithValue("pClientID", myClient.clientid)
                    .Parameters.AddWithValue("pContainerID", Container.shipmentcontainerid)
                    .Parameters.AddWithValue("pLogID", LogBook.LogID)
                    .Parameters.AddWithValue("pBL", bl.ToUpper)
                    .Parameters.AddWithValue("pBookNo", bkNo.ToUpper)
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
    ''' Calls bookinganalysis with the agent and house ids and registers five Decimal output
    ''' parameters. The agentprofit parameter is named with the ? prefix that MySQL Connector/NET
    ''' accepts for parameter names, while the others have no prefix.
    ''' </summary>
    Function bookingAnalysis(agentid As Integer, hseid As Integer) As booking
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "bookinganalysis"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pagentid", agentid)
                    .Parameters.AddWithValue("phouseid", hseid)
                    .Parameters.Add("bookingtotalamountpaid", MySqlDbType.Decimal)
                    .Parameters("bookingtotalamountpaid").Direction = ParameterDirection.Output

                    .Parameters.Add("totaldisbursements", MySqlDbType.Decimal)
                    .Parameters("totaldisbursements").Direction = ParameterDirection.Output

                    .Parameters.Add("?agentprofit", MySqlDbType.Decimal)
                    .Parameters("?agentprofit").Direction = ParameterDirection.Output

                    .Parameters.Add("totallogBookbookingtotalpaid", MySqlDbType.Decimal)
                    .Parameters("totallogBookbookingtotalpaid").Direction = ParameterDirection.Output

                    .Parameters.Add("totaldisbursementTax", MySqlDbType.Decimal)
                    .Parameters("totaldisbursementTax").Direction = ParameterDirection.Output


                    Dim myOceanMe As New ArrayList
                    .ExecuteNonQuery()
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Overload taking a Date named mycontainer, an id and an invoice date, passed as pcontainer,
    ''' poceanmasterid and pInvoiceDate to selectcontainerbooking. Each row becomes a booking from
    ''' four columns. On an exception, the catch shows the message without returning, so the method
    ''' reaches Return Nothing.
    ''' </summary>
    Function selectbookingbyid(mycontainer As Date, omid As Integer, invDate As Date) As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandText = "selectcontainerbooking"
                    .Parameters.Clear()
                    ' CommandType is set after CommandText and the clear; only its value at
                    ' ExecuteReader matters.
                    .CommandType = CommandType.StoredProcedure
                    With .Parameters
                        .AddWithValue("pcontainer", mycontainer)
                        .AddWithValue("poceanmasterid", omid)
                        .AddWithValue("pInvoiceDate", invDate)
                    End With
                    Dim mylist As New ArrayList
                    Dim myreader As MySqlDataReader = .ExecuteReader
                    Dim _booking As booking
                    While myreader.Read
                        _booking = New booking(myreader.Item("terminalContainerID"), myreader.Item("ActualDateOut"), myreader.Item("NumberBooked"), myreader.Item("container"))
                        mylist.Add(_booking)
                    End While
                    myreader.Close()
                    ' Returning from inside the With block still runs the Finally block that
                    ' closes the connection.
                    Return mylist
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
    ''' Parameterless overload that reads selectPettyCashbooking for the LogID of LogBook, which
    ''' must be set before the call. Rows map to bookings with 0 as the third argument.
    ''' </summary>
    Function selectbookingbyid() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandText = "selectPettyCashbooking"
                    .Parameters.Clear()
                    .CommandType = CommandType.StoredProcedure
                    With .Parameters
                        .AddWithValue("pexpenseid", LogBook.LogID)
                    End With
                    Dim mylist As New ArrayList
                    Dim myreader As MySqlDataReader = .ExecuteReader
                    Dim _booking As booking
                    While myreader.Read
                        _booking = New booking(myreader.Item("terminalContainerID"), myreader.Item("NumberBooked"), 0, myreader.Item("ActualDateOut"))
                        mylist.Add(_booking)
                    End While
                    myreader.Close()
                    Return mylist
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
    ''' Deletes the record identified by terminalContainerID and returns 1 on success or 0 after a
    ''' reported exception. When connect() returns False, the function ends without a Return, so
    ''' Visual Basic gives the Integer default, 0.
    ''' </summary>
    Function deleteterminalContainer() As Integer
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteterminalContainer"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pterminalContainerID", terminalContainerID)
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
