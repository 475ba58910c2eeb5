' Keeps one container's stay in a yard or ship yard, with its container, yard, client, booking,
' export permit and log entry, and moves these records to and from MySQL stored procedures. Each
' database method takes its procedure arguments from the instance's own properties. It runs a
' single procedure through the instance's shared _cm command on _cn, once connect() has returned
' True. A Finally block then closes that connection. Read methods turn each result row into a new
' yardContainer, or a booking, through long constructor calls that fill only the columns the
' procedure returns. Errors are shown with MsgBox and reach the caller as Nothing, False or 0
' instead of being rethrown.
Imports MySql.Data.MySqlClient

''' <summary>
''' Serializable marks instances for .NET serialization, which walks every field. Each field type
''' reached from an instance must also be serializable for that to succeed.
''' </summary>
<Serializable()>
Public Class yardContainer
    ''' <summary>
    ''' Key of the yard or ship-yard row. The by-book and by-permit readers always store 0 here, and
    ''' so does the constructor default.
    ''' </summary>
    Private _yardContainerID As Integer
    ''' <summary>
    ''' Kept as Integer although the public NumberBooked property is Decimal. Every value written
    ''' through the property is rounded to a whole number first.
    ''' </summary>
    Private _NumberBooked As Integer
    Private _ExpectedDateOut As Date
    Private _DateIn As Date
    Private _user As User
    Private _yard As yard
    Private _container As shipmentcontainer
    Private _logBook As LogBook
    Private _ActualDateOut As Date
    ''' <summary>
    ''' Backing store for BookingTotalpaid. The constructor does not set it, so it starts at 0 until
    ''' assigned.
    ''' </summary>
    Private _bookingtotalpaid As Decimal
    Private _client As client
    ''' <summary>
    ''' Holds the upper-cased text, because the setter converts before it stores the value.
    ''' </summary>
    Private _yardContainerDetails As String
    Private _booking As booking
    ''' <summary>
    ''' Filled by the ship-yard readers and selectContainersForShipYard; all other readers pass
    ''' Nothing. AddPermitContainer reads its exportPermitID.
    ''' </summary>
    Private _exportPermit As exportpermit

    ''' <summary>
    ''' Must be set before AddPermitContainer, which dereferences it for the permit id.
    ''' </summary>
    Public Property ExportPermit As exportpermit
        Get
            Return _exportPermit
        End Get
        Set(value As exportpermit)
            _exportPermit = value
        End Set
    End Property
    ''' <summary>
    ''' Readers build this from LoadingBookingID or BookID plus BookingNumber. Some readers leave it
    ''' Nothing, so check it before use.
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
    ''' Both accessors upper-case, so "abc 12" is stored and returned as "ABC 12". ToUpper follows
    ''' the current culture. Assigning Nothing throws NullReferenceException in the setter, which
    ''' the constructor's empty-string default avoids.
    ''' </summary>
    Public Property YardContainerDetails As String
        Get
            Return _yardContainerDetails.ToUpper
        End Get
        Set(value As String)
            _yardContainerDetails = value.ToUpper
        End Set
    End Property
    
    ''' <summary>
    ''' Sent as pyardContainerID by the edit, remove, permit and delete methods. In ship-yard items
    ''' it holds the shipyardContainerID column.
    ''' </summary>
    Public Property yardContainerID() As Integer
        Get
            Return _yardContainerID
        End Get
        Set(ByVal Value As Integer)
            _yardContainerID = Value
        End Set
    End Property
    ''' <summary>
    ''' Exposed as Decimal but kept in an Integer. CInt rounds half to even, so 2.5 is stored as 2,
    ''' 3.5 as 4 and 2.7 as 3, and the getter returns that whole number. Values outside Integer
    ''' range throw OverflowException.
    ''' </summary>
    Public Property NumberBooked() As Decimal
        Get
            Return CDec(_NumberBooked)
        End Get
        Set(ByVal Value As Decimal)
            _NumberBooked = CInt(Value)
        End Set
    End Property

    ''' <summary>
    ''' A Date, so Nothing from the constructor becomes Date.MinValue. The readers that pass Nothing
    ''' therefore leave it at that value.
    ''' </summary>
    Public Property ActualDateOut() As Date
        Get
            Return _ActualDateOut
        End Get
        Set(ByVal Value As Date)
            _ActualDateOut = Value
        End Set
    End Property

    ''' <summary>
    ''' Its clientid is sent by the add, edit, remove and permit methods and filters the by-client
    ''' readers. It must be set before any of these.
    ''' </summary>
    Public Property myClient() As client
        Get
            Return _client
        End Get
        Set(ByVal value As client)
            _client = value
        End Set
    End Property

    ''' <summary>
    ''' Only LogID is used here. It goes out from addyardContainer and AddPermitContainer, and as
    ''' pexpenseid in the parameterless selectbookingbyid.
    ''' </summary>
    Public Property LogBook() As LogBook
        Get
            Return _logBook
        End Get
        Set(ByVal Value As LogBook)
            _logBook = Value
        End Set
    End Property


    ''' <summary>
    ''' Typed Object but backed by a Decimal, so the setter relies on late conversion. 12.5 or
    ''' "12.5" is stored as 12.5D, Nothing becomes 0, and a non-numeric string throws
    ''' InvalidCastException. The getter returns the boxed Decimal.
    ''' </summary>
    Public Property BookingTotalpaid As Object
        Get
            Return _bookingtotalpaid
        End Get
        Set(value As Object)
            _bookingtotalpaid = value
        End Set
    End Property

    ''' <summary>
    ''' Its userid is sent only by addyardContainer. The readers always pass Nothing, so items they
    ''' return have no user.
    ''' </summary>
    Public Property User() As User
        Get
            Return _user
        End Get
        Set(ByVal Value As User)
            _user = Value
        End Set
    End Property

    ''' <summary>
    ''' Sent by addyardContainer with DateIn. The slim readers pass Nothing, which becomes
    ''' Date.MinValue.
    ''' </summary>
    Public Property ExpectedDateOut() As Date
        Get
            Return _ExpectedDateOut
        End Get
        Set(ByVal Value As Date)
            _ExpectedDateOut = Value
        End Set
    End Property
    Public Property DateIn() As Date
        Get
            Return _DateIn
        End Get
        Set(ByVal Value As Date)
            _DateIn = Value
        End Set
    End Property

    ''' <summary>
    ''' Supplies shipmentcontainerid to the add, edit, remove, permit and booking-list methods, and
    ''' containerStatus to the edit and remove methods. It must be set first, or
    ''' NullReferenceException is caught and shown.
    ''' </summary>
    Public Property Container() As shipmentcontainer
        Get
            Return _container
        End Get
        Set(ByVal Value As shipmentcontainer)
            _container = Value
        End Set
    End Property

    ''' <summary>
    ''' Its yardid is sent by addyardContainer and selectYardContainersbyYardID. ShippingAgent.name
    ''' goes out as pYardType from EditYardBookedContainer and AddPermitContainer. Readers fill that
    ''' name from either YardType or ShippingagentName.
    ''' </summary>
    Public Property Yard() As yard
        Get
            Return _yard
        End Get
        Set(ByVal Value As yard)
            _yard = Value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional, so readers can fill only the columns they have. Values go
    ''' through the property setters: pNumberBooked is rounded to a whole number and
    ''' pYardContainerDetails is upper-cased, so passing Nothing there throws. Dates left at Nothing
    ''' become Date.MinValue. BookingTotalpaid is not a parameter and stays 0.
    ''' </summary>
    Sub New(Optional ByVal pyardContainerID As Integer = 0, Optional ByVal pNumberBooked As Decimal = 0, Optional ByVal pActualDateOut As Date = Nothing, Optional ByVal pcontainer As shipmentcontainer = Nothing, Optional ByVal plogBook As LogBook = Nothing, Optional ByVal puser As User = Nothing, Optional ByVal pExpectedDateOut As Date = Nothing, Optional ByVal pDateIn As Date = Nothing, Optional ByVal pYard As yard = Nothing, Optional ByVal pClient As client = Nothing, Optional ByVal pYardContainerDetails As String = "", Optional ByVal pBooking As booking = Nothing, Optional ByVal pExportPermit As exportpermit = Nothing)
        yardContainerID = pyardContainerID
        NumberBooked = pNumberBooked
        Container = pcontainer
        LogBook = plogBook
        User = puser
        ExpectedDateOut = pExpectedDateOut
        DateIn = pDateIn
        ActualDateOut = pActualDateOut
        Yard = pYard
        myClient = pClient
        YardContainerDetails = pYardContainerDetails
        Booking = pBooking
        ExportPermit = pExportPermit
    End Sub
    ''' <summary>
    ''' One command object per instance, reused by every database method. Each method overwrites
    ''' Connection, CommandType and CommandText. Each method that sends arguments clears Parameters
    ''' before adding its own.
    ''' </summary>
    Dim _cm As New MySqlCommand

    Public Function addyardContainer() As Boolean
        Dim myTextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Try

            ' The command is attached to _cn only when connect() returns True. Otherwise nothing
            ' runs and control falls through to Return False below.
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addyardContainer"
                    .Parameters.Clear()
                    ' Yard, Container, User, LogBook and myClient must all be set before calling.
                    ' A Nothing among them throws NullReferenceException before ExecuteNonQuery,
                    ' and the Catch turns that into False. NumberBooked goes out as a Decimal
                    ' holding a whole number.
                    .Parameters.AddWithValue("pNumberBooked", NumberBooked)
                    .Parameters.AddWithValue("pYardID", Yard.yardid)
                    .Parameters.AddWithValue("pcontainerid", Container.shipmentcontainerid)
                    .Parameters.AddWithValue("puserid", User.userid)
                    .Parameters.AddWithValue("pExpectedDateOut", ExpectedDateOut)
                    .Parameters.AddWithValue("pDateIn", DateIn)
                    .Parameters.AddWithValue("plogID", LogBook.LogID)
                    .Parameters.AddWithValue("pClientID", myClient.clientid)
                    .ExecuteNonQuery()
                End With
                ' True means only that the procedure ran without an exception; the affected-row
                ' count from ExecuteNonQuery is not checked.
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Runs after success, failure and the early Return alike. It clears the arguments and
            ' closes the connection, so the next call depends on connect() again.
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Reads the yard rows the procedure returns, with no argument sent. Each row maps to a
    ''' yardContainer with container, log entry, yard with shipping agent name, client, details and
    ''' loading booking. The export permit is left Nothing.
    ''' </summary>
    Public Function selectYardContainers() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectYardContainers"

                    Dim reader As MySqlDataReader
                    ' The reader keeps the connection busy until reader.Close, so the command
                    ' cannot run anything else meanwhile.
                    reader = .ExecuteReader
                    Dim yardContainers As New ArrayList
                    Do While reader.Read
                        ' By position: key, NumberBooked 0, ActualDateOut, then container id,
                        ' number and status, then log id only, no user, ExpectedDateOut, DateIn,
                        ' then yard id, name and agent name, then client id and name,
                        ' yardCompanyDetails, booking, no permit. A NULL LoadingBookingID becomes
                        ' booking id 0 through IIf. A NULL bound to a Date or Integer constructor
                        ' parameter throws, so the whole call returns Nothing.
                        Dim yardContainer As New yardContainer(reader.Item("yardContainerID"), 0, reader.Item("ActualDateOut"), New shipmentcontainer(reader.Item("containerID"), Nothing, reader.Item("ContainerNumber"), "", 0, Nothing, "", reader("Containerstatus"), 0, Nothing, Nothing, Nothing, False, 0), _
                                                               New LogBook(reader.Item("logID"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing), Nothing, reader.Item("ExpectedDateOut"), reader.Item("DateIn"), New yard(reader.Item("YardID"), reader.Item("YardName"), New shippingagent(0, reader.Item("ShippingagentName"), "", "", "", "", "", "", ""), "", False), New client(reader.Item("ClientID"), reader.Item("ClientName")), reader.Item("yardCompanyDetails"), New booking((IIf(reader.Item("LoadingBookingID") Is System.DBNull.Value, 0, reader.Item("LoadingBookingID"))), Nothing, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, New client(0, reader.Item("BookedClient")), reader.Item("BookingNumber")), Nothing)

                        yardContainers.Add(yardContainer)
                    Loop
                    ' Closing the reader before Return lets the Finally close the connection
                    ' cleanly. An empty list means no rows, while Nothing means failure, and
                    ' callers must tell the two apart.
                    reader.Close()
                    Return yardContainers
                End With
            End If
        Catch ex As Exception
            ' The error is shown to the user. The caller gets Nothing, never the rows read before
            ' the failure.
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try

        ' Reached only when connect() returned False.
        Return Nothing
    End Function
    ''' <summary>
    ''' Ship-yard counterpart of selectYardContainers. shipyardContainerID fills yardContainerID,
    ''' shipyardDetails fills the details, and each row also carries an export permit from
    ''' ExportPermitID, DeclarationNo and PermitNumber. One class thus carries both yard and
    ''' ship-yard rows.
    ''' </summary>
    Public Function selectShipYardContainers() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectShipYardContainers"

                    Dim reader As MySqlDataReader
                    reader = .ExecuteReader
                    Dim yardContainers As New ArrayList
                    Do While reader.Read
                        ' Only LoadingBookingID passes through the DBNull check. Every other
                        ' column, including the permit columns, is handed to the constructors as
                        ' read.
                        Dim yardContainer As New yardContainer(reader.Item("shipyardContainerID"), 0, reader.Item("ActualDateOut"), New shipmentcontainer(reader.Item("containerID"), Nothing, reader.Item("ContainerNumber"), "", 0, Nothing, "", reader("Containerstatus"), 0, Nothing, Nothing, Nothing, False, 0), _
                                                               New LogBook(reader.Item("logID"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing), Nothing, reader.Item("ExpectedDateOut"), reader.Item("DateIn"), New yard(reader.Item("YardID"), reader.Item("YardName"), New shippingagent(0, reader.Item("ShippingagentName"), "", "", "", "", "", "", ""), "", False), New client(reader.Item("ClientID"), reader.Item("ClientName")), reader.Item("shipyardDetails"), New booking((IIf(reader.Item("LoadingBookingID") Is System.DBNull.Value, 0, reader.Item("LoadingBookingID"))), Nothing, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, New client(0, reader.Item("BookedClient")), reader.Item("BookingNumber")), New exportpermit(reader.Item("ExportPermitID"), Nothing, 0, Nothing, Nothing, reader.Item("DeclarationNo"), reader.Item("PermitNumber")))

                        yardContainers.Add(yardContainer)
                    Loop
                    reader.Close()
                    Return yardContainers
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
    ''' Filters ship-yard rows by num, sent unchanged as pNumber, so an empty string reaches the
    ''' procedure as is. Rows map exactly as in selectShipYardContainers, and the Finally also
    ''' clears the argument.
    ''' </summary>
    Public Function selectShipYardContainersbyNumber(ByVal num As String) As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectShipYardContainersbyNumber"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pNumber", num)
                    Dim reader As MySqlDataReader
                    reader = .ExecuteReader
                    Dim yardContainers As New ArrayList
                    Do While reader.Read
                        Dim yardContainer As New yardContainer(reader.Item("shipyardContainerID"), 0, reader.Item("ActualDateOut"), New shipmentcontainer(reader.Item("containerID"), Nothing, reader.Item("ContainerNumber"), "", 0, Nothing, "", reader("Containerstatus"), 0, Nothing, Nothing, Nothing, False, 0), _
                                                               New LogBook(reader.Item("logID"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing), Nothing, reader.Item("ExpectedDateOut"), reader.Item("DateIn"), New yard(reader.Item("YardID"), reader.Item("YardName"), New shippingagent(0, reader.Item("ShippingagentName"), "", "", "", "", "", "", ""), "", False), New client(reader.Item("ClientID"), reader.Item("ClientName")), reader.Item("shipyardDetails"), New booking((IIf(reader.Item("LoadingBookingID") Is System.DBNull.Value, 0, reader.Item("LoadingBookingID"))), Nothing, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, New client(0, reader.Item("BookedClient")), reader.Item("BookingNumber")), New exportpermit(reader.Item("ExportPermitID"), Nothing, 0, Nothing, Nothing, reader.Item("DeclarationNo"), reader.Item("PermitNumber")))

                        yardContainers.Add(yardContainer)
                    Loop
                    reader.Close()
                    Return yardContainers
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try

        Return Nothing
    End Function
    ''' <summary>
    ''' Same yard-row mapping as selectYardContainers, but booking and permit are both Nothing. Code
    ''' that reads Booking on these items must check it first.
    ''' </summary>
    Public Function selectDefaultingYardContainers() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectDefaultingYardContainers"

                    Dim reader As MySqlDataReader
                    reader = .ExecuteReader
                    Dim yardContainers As New ArrayList
                    Do While reader.Read
                        Dim yardContainer As New yardContainer(reader.Item("yardContainerID"), 0, reader.Item("ActualDateOut"), New shipmentcontainer(reader.Item("containerID"), Nothing, reader.Item("ContainerNumber"), "", 0, Nothing, "", reader("Containerstatus"), 0, Nothing, Nothing, Nothing, False, 0), _
                                                               New LogBook(reader.Item("logID"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing), Nothing, reader.Item("ExpectedDateOut"), reader.Item("DateIn"), New yard(reader.Item("YardID"), reader.Item("YardName"), New shippingagent(0, reader.Item("ShippingagentName"), "", "", "", "", "", "", ""), "", False), New client(reader.Item("ClientID"), reader.Item("ClientName")), reader.Item("yardCompanyDetails"), Nothing, Nothing)

                        yardContainers.Add(yardContainer)
                    Loop
                    reader.Close()
                    Return yardContainers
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
    ''' myClient must be set, because its clientid filters the rows. The mapping matches
    ''' selectYardContainers, including the loading booking with its NULL-to-0 rule.
    ''' </summary>
    Public Function selectYardContainersByClientID() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectYardContainersByClientID"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pClientID", myClient.clientid)
                    Dim reader As MySqlDataReader
                    reader = .ExecuteReader
                    Dim yardContainers As New ArrayList
                    Do While reader.Read
                        Dim yardContainer As New yardContainer(reader.Item("yardContainerID"), 0, reader.Item("ActualDateOut"), New shipmentcontainer(reader.Item("containerID"), Nothing, reader.Item("ContainerNumber"), "", 0, Nothing, "", reader("Containerstatus"), 0, Nothing, Nothing, Nothing, False, 0), _
                                                               New LogBook(reader.Item("logID"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing), Nothing, reader.Item("ExpectedDateOut"), reader.Item("DateIn"), New yard(reader.Item("YardID"), reader.Item("YardName"), New shippingagent(0, reader.Item("ShippingagentName"), "", "", "", "", "", "", ""), "", False), New client(reader.Item("ClientID"), reader.Item("ClientName")), reader.Item("yardCompanyDetails"), New booking((IIf(reader.Item("LoadingBookingID") Is System.DBNull.Value, 0, reader.Item("LoadingBookingID"))), Nothing, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, New client(0, reader.Item("BookedClient")), reader.Item("BookingNumber")), Nothing)

                        yardContainers.Add(yardContainer)
                    Loop
                    reader.Close()
                    Return yardContainers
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
    ''' Ship-yard counterpart of selectYardContainersByClientID, with booking and export permit on
    ''' each item. The shipping agent here is built with an empty name because ShippingagentName is
    ''' not read.
    ''' </summary>
    Public Function selectShipYardContainersByClientID() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectShipYardContainersByClientID"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pClientID", myClient.clientid)
                    Dim reader As MySqlDataReader
                    reader = .ExecuteReader
                    Dim yardContainers As New ArrayList
                    Do While reader.Read
                        Dim yardContainer As New yardContainer(reader.Item("shipyardContainerID"), 0, reader.Item("ActualDateOut"), New shipmentcontainer(reader.Item("containerID"), Nothing, reader.Item("ContainerNumber"), "", 0, Nothing, "", reader("Containerstatus"), 0, Nothing, Nothing, Nothing, False, 0), _
                                                               New LogBook(reader.Item("logID"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing), Nothing, reader.Item("ExpectedDateOut"), reader.Item("DateIn"), New yard(reader.Item("YardID"), reader.Item("YardName"), New shippingagent(0, "", "", "", "", "", "", "", ""), "", False), New client(reader.Item("ClientID"), reader.Item("ClientName")), reader.Item("shipyardDetails"), New booking((IIf(reader.Item("LoadingBookingID") Is System.DBNull.Value, 0, reader.Item("LoadingBookingID"))), Nothing, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, New client(0, reader.Item("BookedClient")), reader.Item("BookingNumber")), New exportpermit(reader.Item("ExportPermitID"), Nothing, 0, Nothing, Nothing, reader.Item("DeclarationNo"), reader.Item("PermitNumber")))

                        yardContainers.Add(yardContainer)
                    Loop
                    reader.Close()
                    Return yardContainers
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
    ''' Slim listing of one client's containers. The three dates stay Nothing (Date.MinValue),
    ''' status comes from cStatus, the yard name from yName, and the client carries only its id. The
    ''' YardType column becomes the shipping agent's name, which EditYardBookedContainer sends back
    ''' as pYardType.
    ''' </summary>
    Public Function selectContainersForBookingByClientID() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectContainersForBookingByClientID"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pClientID", myClient.clientid)
                    Dim reader As MySqlDataReader
                    reader = .ExecuteReader
                    Dim yardContainers As New ArrayList
                    Do While reader.Read
                        ' No booking or permit argument is given, so both default to Nothing.
                        ' Details are an empty string, which stays empty after upper-casing.
                        Dim yardContainer As New yardContainer(reader.Item("yardContainerID"), 0, Nothing, New shipmentcontainer(reader.Item("containerID"), Nothing, reader.Item("ContainerNumber"), "", 0, Nothing, "", reader("cStatus"), 0, Nothing, Nothing, Nothing, False, 0), _
                                                               New LogBook(reader.Item("logID"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing), Nothing, Nothing, Nothing, New yard(reader.Item("YardID"), reader.Item("yName"), New shippingagent(0, reader.Item("YardType"), "", "", "", "", "", "", ""), "", False), New client(reader.Item("ClientID")), "")

                        yardContainers.Add(yardContainer)
                    Loop
                    reader.Close()
                    Return yardContainers
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Same columns and mapping as selectContainersForBookingByClientID but across all clients. No
    ''' argument is sent.
    ''' </summary>
    Public Function selectContainersForBooking() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectContainersForBooking"

                    Dim reader As MySqlDataReader
                    reader = .ExecuteReader
                    Dim yardContainers As New ArrayList
                    Do While reader.Read
                        Dim yardContainer As New yardContainer(reader.Item("yardContainerID"), 0, Nothing, New shipmentcontainer(reader.Item("containerID"), Nothing, reader.Item("ContainerNumber"), "", 0, Nothing, "", reader("cStatus"), 0, Nothing, Nothing, Nothing, False, 0), _
                                                               New LogBook(reader.Item("logID"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing), Nothing, Nothing, Nothing, New yard(reader.Item("YardID"), reader.Item("yName"), New shippingagent(0, reader.Item("YardType"), "", "", "", "", "", "", ""), "", False), New client(reader.Item("ClientID")), "")

                        yardContainers.Add(yardContainer)
                    Loop
                    reader.Close()
                    Return yardContainers
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try

        Return Nothing
    End Function
    ''' <summary>
    ''' Like selectContainersForBooking, plus a booking whose id comes from LoadingBookingID through
    ''' a six-argument booking overload. Yard.ShippingAgent.name holds YardType, the value
    ''' AddPermitContainer sends as pYardType.
    ''' </summary>
    Public Function selectContainersForPermit() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectContainersForPermit"

                    Dim reader As MySqlDataReader
                    reader = .ExecuteReader
                    Dim yardContainers As New ArrayList
                    Do While reader.Read
                        ' Columns are read with the reader's default indexer here. That is the
                        ' same lookup as reader.Item used by the other readers.
                        Dim yardContainer As New yardContainer(reader("yardContainerID"), 0, Nothing, New shipmentcontainer(reader("containerID"), Nothing, reader("ContainerNumber"), "", 0, Nothing, "", reader("cStatus"), 0, Nothing, Nothing, Nothing, False, 0), _
                                                               New LogBook(reader("logID"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing), Nothing, Nothing, Nothing, New yard(reader.Item("YardID"), reader.Item("yName"), New shippingagent(0, reader.Item("YardType"), "", "", "", "", "", "", ""), "", False), New client(reader.Item("ClientID")), "", New booking(reader("LoadingBookingID"), Nothing, 0, 0, Nothing, Nothing))

                        yardContainers.Add(yardContainer)
                    Loop
                    reader.Close()
                    Return yardContainers
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try

        Return Nothing
    End Function
    ''' <summary>
    ''' Slim rows that also carry the client name, a booking from BookID with its BookingNumber, and
    ''' an export permit with ExportPermitID and PermitNumber. The permit's declaration number is
    ''' left Nothing.
    ''' </summary>
    Public Function selectContainersForShipYard() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectContainersForShipYard"

                    Dim reader As MySqlDataReader
                    reader = .ExecuteReader
                    Dim yardContainers As New ArrayList
                    Do While reader.Read
                        Dim yardContainer As New yardContainer(reader.Item("yardContainerID"), 0, Nothing, New shipmentcontainer(reader.Item("containerID"), Nothing, reader.Item("ContainerNumber"), "", 0, Nothing, "", reader("cStatus"), 0, Nothing, Nothing, Nothing, False, 0), _
                                                               New LogBook(reader.Item("logID"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing), Nothing, Nothing, Nothing, New yard(reader.Item("YardID"), reader.Item("yName"), New shippingagent(0, reader.Item("YardType"), "", "", "", "", "", "", ""), "", False), New client(reader.Item("ClientID"), reader.Item("ClientName")), "", New booking(reader.Item("BookID"), Nothing, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, reader.Item("BookingNumber")), New exportpermit(reader.Item("ExportPermitID"), Nothing, 0, Nothing, Nothing, Nothing, reader.Item("PermitNumber")))
                        yardContainers.Add(yardContainer)
                    Loop
                    reader.Close()
                    Return yardContainers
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
    ''' BkID has no declared type, so it is sent as pBookID exactly as given. Each item has
    ''' yardContainerID 0. ContainerPermit goes into the shipmentcontainer argument other readers
    ''' fill with False. The yard gets no shipping agent, so Yard.ShippingAgent is Nothing on these
    ''' items.
    ''' </summary>
    Public Function selectYardContainersbyBookID(ByVal BkID) As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectYardContainersbyBookID"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pBookID", BkID)
                    Dim reader As MySqlDataReader
                    reader = .ExecuteReader
                    Dim yardContainers As New ArrayList
                    Do While reader.Read
                        Dim yardContainer As New yardContainer(0, 0, Nothing, New shipmentcontainer(reader.Item("containerID"), Nothing, reader.Item("ContainerNumber"), "", 0, Nothing, "", reader("cStatus"), 0, Nothing, Nothing, Nothing, reader("ContainerPermit"), 0), _
                                                               New LogBook(reader.Item("logID"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing), Nothing, Nothing, Nothing, New yard(reader.Item("YardID"), reader.Item("YardName"), Nothing, "", False), New client(reader("ClientID")), "")

                        yardContainers.Add(yardContainer)
                    Loop
                    reader.Close()
                    Return yardContainers
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try

        Return Nothing
    End Function
    ''' <summary>
    ''' Sends its argument under the parameter name pBookID to selectYardContainersbyPermitID. Row
    ''' mapping is identical to selectYardContainersbyBookID, including key 0 and no shipping agent.
    ''' </summary>
    Public Function selectYardContainersbyPermitID(ByVal BkID) As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectYardContainersbyPermitID"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pBookID", BkID)
                    Dim reader As MySqlDataReader
                    reader = .ExecuteReader
                    Dim yardContainers As New ArrayList
                    Do While reader.Read
                        Dim yardContainer As New yardContainer(0, 0, Nothing, New shipmentcontainer(reader.Item("containerID"), Nothing, reader.Item("ContainerNumber"), "", 0, Nothing, "", reader("cStatus"), 0, Nothing, Nothing, Nothing, reader("ContainerPermit"), 0), _
                                                               New LogBook(reader.Item("logID"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing), Nothing, Nothing, Nothing, New yard(reader.Item("YardID"), reader.Item("YardName"), Nothing, "", False), New client(reader("ClientID")), "")

                        yardContainers.Add(yardContainer)
                    Loop
                    reader.Close()
                    Return yardContainers
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Maps rows with the full yard-row layout: ActualDateOut, ExpectedDateOut, DateIn,
    ''' ShippingagentName and yardCompanyDetails. Booking and permit are left Nothing.
    ''' </summary>
    Public Function selectBookedYardContainers() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectYardContainersbyBookID"
                    Dim reader As MySqlDataReader
                    reader = .ExecuteReader
                    Dim yardContainers As New ArrayList
                    Do While reader.Read
                        Dim yardContainer As New yardContainer(reader.Item("yardContainerID"), 0, reader.Item("ActualDateOut"), New shipmentcontainer(reader.Item("containerID"), Nothing, reader.Item("ContainerNumber"), "", 0, Nothing, "", reader("Containerstatus"), 0, Nothing, Nothing, Nothing, False, 0), _
                                                               New LogBook(reader.Item("logID"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing), Nothing, reader.Item("ExpectedDateOut"), reader.Item("DateIn"), New yard(reader.Item("YardID"), reader.Item("YardName"), New shippingagent(0, reader.Item("ShippingagentName"), "", "", "", "", "", "", ""), "", False), New client(reader.Item("ClientID"), reader.Item("ClientName")), reader.Item("yardCompanyDetails"), Nothing, Nothing)

                        yardContainers.Add(yardContainer)
                    Loop
                    reader.Close()
                    Return yardContainers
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
    ''' Yard must be set, because its yardid is sent as pYardID. LoadingBookingID is passed straight
    ''' to the booking constructor here, with no IIf, so a NULL reaches that constructor as DBNull.
    ''' </summary>
    Public Function selectYardContainersbyYardID() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectYardContainersbyYardID"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pYardID", Yard.yardid)
                    Dim reader As MySqlDataReader
                    reader = .ExecuteReader
                    Dim yardContainers As New ArrayList
                    Do While reader.Read
                        Dim yardContainer As New yardContainer(reader.Item("yardContainerID"), 0, reader.Item("ActualDateOut"), New shipmentcontainer(reader.Item("containerID"), Nothing, reader.Item("ContainerNumber"), "", 0, Nothing, "", reader("Containerstatus"), 0, Nothing, Nothing, Nothing, False, 0), _
                                                               New LogBook(reader.Item("logID"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing), Nothing, reader.Item("ExpectedDateOut"), reader.Item("DateIn"), New yard(reader.Item("YardID"), reader.Item("YardName"), New shippingagent(0, reader.Item("ShippingagentName"), "", "", "", "", "", "", ""), "", False), New client(reader.Item("ClientID"), reader.Item("ClientName")), reader.Item("yardCompanyDetails"), New booking(reader.Item("LoadingBookingID"), Nothing, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, New client(0, reader.Item("BookedClient")), reader.Item("BookingNumber")), Nothing)

                        yardContainers.Add(yardContainer)
                    Loop
                    reader.Close()
                    Return yardContainers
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
    ''' Returns booking objects, not yardContainers, for the container whose shipmentcontainerid is
    ''' sent. The first four booking arguments come from yardContainerID, NumberBooked,
    ''' bookingtotalpaid and ActualDateOut, the last two through CDec. A failed conversion makes the
    ''' call return Nothing.
    ''' </summary>
    Public Function selectunpaidbookings() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectunpaidbookings"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pcontainerid", Container.shipmentcontainerid)
                    Dim reader As MySqlDataReader
                    reader = .ExecuteReader
                    Dim bookings As New ArrayList
                    Do While reader.Read
                        Dim mybooking As New booking(reader.Item("yardContainerID"), reader.Item("NumberBooked"), CDec(reader.Item("bookingtotalpaid")), CDec(reader.Item("ActualDateOut")), Nothing, Nothing)
                        bookings.Add(mybooking)
                    Loop
                    reader.Close()
                    Return bookings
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
    ''' Same argument and row-to-booking mapping as selectunpaidbookings, against the
    ''' selectpaidunpaidbookings procedure.
    ''' </summary>
    Public Function selectpaidunpaidbookings() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpaidunpaidbookings"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pcontainerid", Container.shipmentcontainerid)
                    Dim reader As MySqlDataReader
                    reader = .ExecuteReader
                    Dim bookings As New ArrayList
                    Do While reader.Read
                        Dim mybooking As New booking(reader.Item("yardContainerID"), reader.Item("NumberBooked"), CDec(reader.Item("bookingtotalpaid")), CDec(reader.Item("ActualDateOut")), Nothing, Nothing)
                        bookings.Add(mybooking)
                    Loop
                    reader.Close()
                    Return bookings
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
    ''' Sends adate1 as pdatefrom and adate2 as pdateto. Each row becomes a five-argument booking
    ''' from yardContainerID, ActualDateOut, NumberBooked, container and containertype.
    ''' </summary>
    Public Function selectbookingList(ByVal adate1 As Date, ByVal adate2 As Date) As ArrayList

        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectbookingList"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pdatefrom", adate1)
                    .Parameters.AddWithValue("pdateto", adate2)
                    Dim reader As MySqlDataReader
                    reader = .ExecuteReader
                    Dim myContainers As New ArrayList
                    Do While reader.Read
                        Dim myContainer As New booking(reader.Item("yardContainerID"), reader.Item("ActualDateOut"), CDec(reader.Item("NumberBooked")), CDec(reader.Item("container")), reader.Item("containertype"))
                        myContainers.Add(myContainer)
                    Loop
                    reader.Close()
                    Return myContainers
                End With
            End If
        Catch ex As Exception
            ' The message box is titled "booking List". This Catch has no Return, so control
            ' leaves through Finally and reaches Return Nothing below.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "booking List")
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        ' Reached both after an error and when connect() returns False, so the caller cannot tell
        ' these apart.
        Return Nothing
    End Function

    ''' <summary>
    ''' Sends the key, the upper-cased details, the container's status and id, and the client id.
    ''' Container and myClient must be set; True means the procedure ran, not that a row changed.
    ''' </summary>
    Public Function editYardContainer() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editYardContainer"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pyardContainerID", yardContainerID)
                    .Parameters.AddWithValue("pDetails", YardContainerDetails)
                    .Parameters.AddWithValue("pContainerStatus", Container.containerStatus)
                    .Parameters.AddWithValue("pContainerID", Container.shipmentcontainerid)
                    .Parameters.AddWithValue("pClientID", myClient.clientid)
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
    ''' Identical arguments to editYardContainer, sent to the ship-yard procedure. There
    ''' yardContainerID holds the shipyardContainerID read by the ship-yard selects.
    ''' </summary>
    Public Function editShipYardContainer() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editShipYardContainer"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pyardContainerID", yardContainerID)
                    .Parameters.AddWithValue("pDetails", YardContainerDetails)
                    .Parameters.AddWithValue("pContainerStatus", Container.containerStatus)
                    .Parameters.AddWithValue("pContainerID", Container.shipmentcontainerid)
                    .Parameters.AddWithValue("pClientID", myClient.clientid)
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
    ''' Links this yard container to booking bkID. Yard.ShippingAgent must not be Nothing, because
    ''' its name goes out as pYardType. Items from the booking-list and permit readers carry
    ''' YardType there, while items from the by-book readers have no agent and raise an exception
    ''' shown by the Catch.
    ''' </summary>
    Public Function EditYardBookedContainer(ByVal bkID As Integer) As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editYardBookedContainer"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pyardContainerID", yardContainerID)
                    .Parameters.AddWithValue("pYardType", Yard.ShippingAgent.name)
                    .Parameters.AddWithValue("pBookID", bkID)
                    .Parameters.AddWithValue("pContainerID", Container.shipmentcontainerid)
                    .Parameters.AddWithValue("pClientID", myClient.clientid)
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
    ''' Needs only Container set. It sends the booking id and the container id, and the Finally
    ''' clears both.
    ''' </summary>
    Public Function addBookedContainerDetails(ByVal bkID As Integer) As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addBookedContainerDetails"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pBookID", bkID)
                    .Parameters.AddWithValue("pContainerID", Container.shipmentcontainerid)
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
    ''' ExportPermit, Yard.ShippingAgent, Container, myClient and LogBook must all be set. A Nothing
    ''' among them throws before ExecuteNonQuery and the call returns False.
    ''' </summary>
    Public Function AddPermitContainer() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddPermitContainer"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pyardContainerID", yardContainerID)
                    .Parameters.AddWithValue("pYardType", Yard.ShippingAgent.name)
                    .Parameters.AddWithValue("pExportPermitID", ExportPermit.exportPermitID)
                    .Parameters.AddWithValue("pContainerID", Container.shipmentcontainerid)
                    .Parameters.AddWithValue("pClientID", myClient.clientid)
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
    ''' bkID has no declared type and is sent as given. The current Container.containerStatus goes
    ''' out as pStatus, so the status to record must already be set there.
    ''' </summary>
    Public Function RemoveYardBookedContainer(ByVal bkID) As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "RemoveYardBookedContainer"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pyardContainerID", yardContainerID)
                    .Parameters.AddWithValue("pStatus", Container.containerStatus)
                    .Parameters.AddWithValue("pBookID", bkID)
                    .Parameters.AddWithValue("pContainerID", Container.shipmentcontainerid)
                    .Parameters.AddWithValue("pClientID", myClient.clientid)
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
    ''' Same arguments as RemoveYardBookedContainer, minus the booking id. The container's current
    ''' status is again sent as pStatus.
    ''' </summary>
    Public Function RemovePermitContainer() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "RemovePermitContainer"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pyardContainerID", yardContainerID)
                    .Parameters.AddWithValue("pStatus", Container.containerStatus)
                    .Parameters.AddWithValue("pContainerID", Container.shipmentcontainerid)
                    .Parameters.AddWithValue("pClientID", myClient.clientid)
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
    ''' Calls bookinganalysis with the agent and house ids as inputs. Five Decimal parameters are
    ''' registered with Output direction so the procedure can set them.
    ''' </summary>
    Public Function bookingAnalysis(ByVal agentid As Integer, ByVal hseid As Integer) As booking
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
                    Dim totalbookingamt As New ArrayList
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
    ''' Sends mycontainer (a Date), omid and invDate as pcontainer, poceanmasterid and pInvoiceDate.
    ''' Each row becomes a four-argument booking from yardContainerID, ActualDateOut, NumberBooked
    ''' and container, the last two through CDec.
    ''' </summary>
    Public Function selectbookingbyid(ByVal mycontainer As Date, ByVal omid As Integer, ByVal invDate As Date) As ArrayList
        Try
            If connect() Then
                With _cm

                    .Connection = _cn
                    .CommandText = "selectcontainerbooking"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.Clear()
                    ' The inner With targets _cm.Parameters, so each .AddWithValue below adds to
                    ' the command's arguments.
                    With .Parameters
                        .AddWithValue("pcontainer", mycontainer)
                        .AddWithValue("poceanmasterid", omid)
                        .AddWithValue("pInvoiceDate", invDate)
                    End With
                    Dim bookings As New ArrayList
                    Dim reader As MySqlDataReader
                    reader = .ExecuteReader
                    Do While reader.Read

                        Dim mybooking As New booking(reader.Item("yardContainerID"), reader.Item("ActualDateOut"), CDec(reader.Item("NumberBooked")), CDec(reader.Item("container")))
                        bookings.Add(mybooking)
                    Loop
                    reader.Close()
                    
                    Return bookings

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
    ''' Overload with no arguments. LogBook must be set, since its LogID goes out as pexpenseid to
    ''' selectPettyCashbooking. Each row becomes a booking from yardContainerID, NumberBooked, 0 and
    ''' ActualDateOut.
    ''' </summary>
    Public Function selectbookingbyid() As ArrayList
        Try
            If connect() Then
                With _cm

                    .Connection = _cn
                    .CommandText = "selectPettyCashbooking"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.Clear()
                    With .Parameters
                        .AddWithValue("pexpenseid", LogBook.LogID)

                    End With
                    Dim bookings As New ArrayList
                    Dim reader As MySqlDataReader
                    reader = .ExecuteReader
                    Do While reader.Read

                        Dim mybooking As New booking(reader.Item("yardContainerID"), reader.Item("NumberBooked"), 0, reader.Item("ActualDateOut"))
                        bookings.Add(mybooking)
                    Loop
                    reader.Close()

                    Return bookings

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
    ''' Returns 1 when the procedure ran and 0 when it threw. When connect() returns False no Return
    ''' runs, so the Integer function yields its default 0 as well.
    ''' </summary>
    Public Function deleteYardContainer() As Integer
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteYardContainer"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pyardContainerID", yardContainerID)
                    .ExecuteNonQuery()
                End With
                Return 1
            End If
        Catch ex As Exception
            ' Shown with an exclamation icon and an empty title, unlike the other methods' plain
            ' message boxes.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try

    End Function
End Class
