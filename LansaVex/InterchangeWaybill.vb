' Models one interchange and waybill entry for a shipment and moves it to and from MySQL through
' stored procedures. Each data method calls connect() first and only proceeds when it returns
' True. It then points a MySqlCommand at the shared connection _cn, runs a named procedure, and
' closes the connection and disposes the command in Finally. Writers send this object's properties
' as parameters. Readers turn each result row into a new interchangewaybill, sometimes carrying a
' norrarix, client or OceanMaster, and return them in an ArrayList. The text properties are
' upper-cased on both set and get, so values coming back from the database are upper-cased too.
Imports MySql.Data.MySqlClient
Imports System.Globalization


''' <summary>
''' One interchange or waybill entry for an ocean shipment. It is marked Serializable, so the
''' norrarix, User and shipmentcontainer objects it holds must also be serializable for binary
''' serialization to succeed.
''' </summary>
<Serializable()> Public Class interchangewaybill

    ''' <summary>
    ''' Parent shipment record. Its norrarixid keys the add, edit and delete calls, so those calls
    ''' need it set before they run.
    ''' </summary>
    Private _norrarix As norrarix
    Private _interchange As String
    Private _waybill As String
    Private _interchangeDate As Date
    Private _DriverName As String
    Private _Destination As String
    Private _user As User
    ''' <summary>
    ''' A single shipmentcontainer that only AddInterchangeContainer uses. None of the readers fill
    ''' it.
    ''' </summary>
    Private _Container As shipmentcontainer
    ''' <summary>
    ''' Free-text containers value sent as pContainers. It is separate from the single Container
    ''' object.
    ''' </summary>
    Private _Containers As String
    Private _InterChangeWaybillId As Integer
    Public Property Containers() As String
        Get
            Return Me._Containers
        End Get
        Set(ByVal Value As String)
            Me._Containers = Value
        End Set
    End Property
    Public Property Container() As shipmentcontainer
        Get
            Return Me._Container
        End Get
        Set(ByVal Value As shipmentcontainer)
            Me._Container = Value
        End Set
    End Property
    Public Property InterChangeWaybillId() As Integer
        Get
            Return Me._InterChangeWaybillId
        End Get
        Set(ByVal Value As Integer)
            Me._InterChangeWaybillId = Value
        End Set
    End Property
    Public Property T20FT() As Integer
        Get
            Return Me._T20FT
        End Get
        Set(ByVal Value As Integer)
            Me._T20FT = Value
        End Set
    End Property
    Public Property F40FT() As Integer
        Get
            Return Me._F40FT
        End Get
        Set(ByVal Value As Integer)
            Me._F40FT = Value
        End Set
    End Property
    ''' <summary>
    ''' Holds the minimum Date value when the constructor gets no value. Of the readers, only
    ''' selectinterchangewaybillByDate sets it, while the add method always sends it.
    ''' </summary>
    Public Property ContainerDropDate() As Date
        Get
            Return Me._ContainerDropDate
        End Get
        Set(ByVal Value As Date)
            Me._ContainerDropDate = Value
        End Set
    End Property
    Private _T20FT As Integer
    Private _F40FT As Integer
    Private _ContainerDropDate As Date
    Private _TruckNumber As String
    Public Property TruckNumber() As String
        Get
            Return Me._TruckNumber
        End Get
        Set(ByVal Value As String)
            Me._TruckNumber = Value
        End Set
    End Property
    Public Property mynorrarix() As norrarix
        Get
            Return Me._norrarix
        End Get
        Set(ByVal Value As norrarix)
            Me._norrarix = Value
        End Set
    End Property
    Public Property interchangeDate As Date
        Get
            Return Me._interchangeDate
        End Get
        Set(ByVal Value As Date)
            Me._interchangeDate = Value
        End Set
    End Property
    ''' <summary>
    ''' Upper-cases with the current culture on both set and get. For example, "ab12" is stored and
    ''' returned as "AB12". Assigning Nothing throws NullReferenceException in the setter, because
    ''' ToUpper is called on the value.
    ''' </summary>
    Public Property interchange As String
        Get
            Return Me._interchange.ToUpper
        End Get
        Set(ByVal Value As String)
            Me._interchange = Value.ToUpper
        End Set
    End Property
    ''' <summary>
    ''' Same upper-casing rule as interchange. The readers rely on it, so a waybill read as "x9" is
    ''' exposed as "X9".
    ''' </summary>
    Public Property waybill As String
        Get
            Return Me._waybill.ToUpper
        End Get
        Set(value As String)
            Me._waybill = value.ToUpper
        End Set
    End Property
    Public Property DriverName As String
        Get
            Return Me._DriverName.ToUpper
        End Get
        Set(value As String)
            Me._DriverName = value.ToUpper
        End Set
    End Property
    Public Property Destination As String
        Get
            Return Me._Destination.ToUpper
        End Get
        Set(value As String)
            Me._Destination = value.ToUpper
        End Set
    End Property
    Public Property User As User
        Get
            Return Me._user
        End Get
        Set(value As User)
            Me._user = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional. A Date left as Nothing becomes the minimum Date value, and an
    ''' Integer left as Nothing becomes 0. The string defaults are "" rather than Nothing, so the
    ''' upper-casing getters have a value to work on. Arguments go through the property setters, so
    ''' text is upper-cased as it is stored.
    ''' </summary>
    Public Sub New(Optional ByVal pInterChangeWaybillId As Integer = 0, Optional ByVal pinterchange As String = "", Optional ByVal pwaybill As String = "", Optional ByVal pNorrarix As norrarix = Nothing, Optional ByVal pinterchangeDate As Date = Nothing, Optional ByVal pDriverName As String = "", Optional ByVal pDestination As String = "", Optional ByVal pUser As User = Nothing, Optional ByVal pContainers As String = "", Optional ByVal pT20FT As Integer = 0, Optional ByVal pF40FT As Integer = 0, Optional ByVal pTruckNumber As String = "", Optional ByVal pContainerDropDate As Date = Nothing)
        Me.mynorrarix = pNorrarix
        Me.waybill = pwaybill
        Me.interchange = pinterchange
        Me.interchangeDate = pinterchangeDate
        Me.DriverName = pDriverName
        Me.Destination = pDestination
        Me.User = pUser
        Me.Containers = pContainers
        Me.InterChangeWaybillId = pInterChangeWaybillId
        Me.T20FT = pT20FT
        Me.F40FT = pF40FT
        Me.TruckNumber = pTruckNumber
        Me.ContainerDropDate = pContainerDropDate
    End Sub
    ''' <summary>
    ''' Requires mynorrarix and User to be set. A missing one raises NullReferenceException,
    ''' which is shown in a message box and returns False. If connect() returns False, nothing
    ''' is sent and the function returns False.
    ''' </summary>
    Public Function addinterchangewaybill(ByVal insideTruck As Boolean) As Boolean
        Dim cmd As New MySqlCommand
        ' Builds an en-US TextInfo that later code in this method does not read.
        Dim ti = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    ' When connect() returns False this line is skipped, so cmd.Connection stays
                    ' Nothing and Finally closes nothing.
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' This name must match the procedure name in the database exactly as written
                    ' here.
                    .CommandText = "AddInterchageWaybill"
                    .Parameters.AddWithValue("pinterchange", Me.interchange)
                    .Parameters.AddWithValue("pwaybill", Me.waybill)
                    .Parameters.AddWithValue("pinterchangeDate", Me.interchangeDate)
                    ' Throws NullReferenceException before anything is sent when mynorrarix is
                    ' Nothing. The catch below then shows the message.
                    .Parameters.AddWithValue("pnorrarixID", Me.mynorrarix.norrarixid)
                    .Parameters.AddWithValue("puserID", Me.User.userid)
                    .Parameters.AddWithValue("pContainers", Me.Containers)
                    .Parameters.AddWithValue("pDriverName", Me.DriverName)
                    .Parameters.AddWithValue("pDestination", Me.Destination)
                    .Parameters.AddWithValue("pT20FT", Me.T20FT)
                    .Parameters.AddWithValue("pF40FT", Me.F40FT)
                    ' The id goes along with the add call, so the procedure receives 0 when the
                    ' object was built without one.
                    .Parameters.AddWithValue("pInterChangeWaybillId", Me.InterChangeWaybillId)
                    .Parameters.AddWithValue("pTruckNumber", Me.TruckNumber)
                    ' The only value that comes from the caller rather than from this object's
                    ' properties.
                    .Parameters.AddWithValue("pInsideTruck", insideTruck)
                    .Parameters.AddWithValue("pContainerDropDate", Me.ContainerDropDate)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally runs even after Return True, so the connection is always closed when it was
            ' assigned.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Returns Nothing when connect() fails or any error occurs, and an empty list when no rows
    ''' match; callers must tell these apart. Only id, interchange, waybill, norrarix id,
    ''' date, driver and destination are filled, so the counts stay 0 and Containers stays "".
    ''' </summary>
    Public Function selectinterchangewaybill(ByVal pnorrarixID As Integer) As ArrayList
        Dim rd As MySqlDataReader = Nothing
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectinterchangewaybill"
                    ' The norrarix id comes from the argument, not from mynorrarix, so this reader
                    ' works on any instance.
                    .Parameters.AddWithValue("pnorrarixID", pnorrarixID)
                    rd = .ExecuteReader
                    Dim iw As interchangewaybill = Nothing
                    Dim iw_array As New ArrayList()
                    While rd.Read
                        ' IIf turns a NULL waybill into "". For example, NULL gives "" and "abc"
                        ' gives "ABC". Other columns are not checked, so a NULL there fails the
                        ' conversion, the empty Catch swallows it, and the method returns Nothing.
                        iw = New interchangewaybill(rd("InterChangeWaybillId"), rd("interchange"), IIf(rd("waybill") Is DBNull.Value, "", rd("waybill")),
                                                    New norrarix(rd("norrarixID")), rd("interchangeDate"), rd("DriverName"), rd("Destination"), Nothing, "")
                        iw_array.Add(iw)
                    End While

                    ' The reader must be closed before returning. Finally then closes the reader
                    ' and connection again as a fallback.
                    rd.Close()
                    .Connection.Close()
                    Return iw_array
                End With
            End If
        Catch ex As Exception

        Finally
            If rd IsNot Nothing Then rd.Close()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Follows the same Nothing-versus-empty rule as selectinterchangewaybill. This is the only
    ''' reader that fills ContainerDropDate. The client name and house bill of lading are
    ''' carried on the norrarix object.
    ''' </summary>
    Public Function selectinterchangewaybillByDate(ByVal dfm As Date, ByVal dto As Date) As ArrayList
        Dim rd As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInterchangeWaybillByDate"
                    .Parameters.AddWithValue("pDateFrom", dfm)
                    .Parameters.AddWithValue("pDateTo", dto)
                    rd = .ExecuteReader
                    Dim iw As interchangewaybill = Nothing
                    Dim iw_array As New ArrayList()
                    While rd.Read
                        iw = New interchangewaybill(rd("InterChangeWaybillId"), rd("interchange"), rd("waybill"),
                                                    New norrarix(rd("norrarixID"), New client(Nothing, rd("Clientname")), "", Nothing, rd("Housebilloflading")),
                                                    rd("interchangeDate"), rd("DriverName"), rd("Destination"), Nothing, rd("Containers"), rd("T20FT"), rd("F40FT"), rd("TruckNumber"), rd("ContainerDropDate"))
                        iw_array.Add(iw)
                    End While

                    rd.Close()
                    .Connection.Close()
                    Return iw_array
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
    ''' Despite the name, it sends the caller's text as pSearch rather than any dates. It maps rows
    ''' like selectinterchangewaybillByDate, except ContainerDropDate is not read and stays at the
    ''' minimum Date value. It returns Nothing when connect() fails or any error occurs, and a
    ''' possibly empty list otherwise.
    ''' </summary>
    Public Function SearchinterchangewaybillByDate(ByVal pSrch As String) As ArrayList
        Dim rd As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SearchInterchangeWaybill"
                    .Parameters.AddWithValue("pSearch", pSrch)
                    rd = .ExecuteReader
                    Dim iw As interchangewaybill = Nothing
                    Dim iw_array As New ArrayList()
                    While rd.Read
                        iw = New interchangewaybill(rd("InterChangeWaybillId"), rd("interchange"), rd("waybill"),
                                                    New norrarix(rd("norrarixID"), New client(Nothing, rd("Clientname")), "", Nothing, rd("Housebilloflading")),
                                                    rd("interchangeDate"), rd("DriverName"), rd("Destination"), Nothing, rd("Containers"), rd("T20FT"), rd("F40FT"), rd("TruckNumber"))
                        iw_array.Add(iw)
                    End While

                    rd.Close()
                    .Connection.Close()
                    Return iw_array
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
    ''' Reuses interchangewaybill as a row holder for daily activity rows between pdt1 and pdt2. It
    ''' follows the same rule: Nothing on failure or error, and a possibly empty list otherwise.
    ''' </summary>
    Public Function selectActivities(ByVal pdt1 As Date, ByVal pdt2 As Date) As ArrayList
        Dim rd As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectDailyActivities"
                    .Parameters.AddWithValue("pdate1", pdt1)
                    .Parameters.AddWithValue("pdate2", pdt2)
                    rd = .ExecuteReader
                    Dim iw As interchangewaybill = Nothing
                    Dim iw_array As New ArrayList()
                    While rd.Read
                        ' EventName goes into interchange, Details into waybill and TrackingDate
                        ' into interchangeDate, so callers read those properties under the
                        ' activity meaning. Because of the setters, an event "Released" comes back
                        ' as "RELEASED". The id and the norrarix id are 0, and the bill of lading
                        ' sits on the nested OceanMaster.
                        iw = New interchangewaybill(Nothing, rd("EventName"), rd("Details"),
                                                    New norrarix(Nothing, New client(Nothing, rd("clientname")), "", New OceanMaster(Nothing, Nothing, "", Nothing, rd("Billoflading")), rd("HouseBilloflading")),
                                                    rd("TrackingDate"), "", "", Nothing, "")
                        iw_array.Add(iw)
                    End While

                    rd.Close()
                    .Connection.Close()
                    Return iw_array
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
    ''' Sends only interchange, date, waybill, norrarix id, driver and the given user id.
    ''' Destination, TruckNumber, container counts and ContainerDropDate on this object are not
    ''' passed. The user comes from usID, not from the User property. Errors return False with
    ''' no message, unlike the add method.
    ''' </summary>
    Public Function editinterchangewaybill(ByVal usID As Integer) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editinterchangewaybill"
                    .Parameters.AddWithValue("pinterchange", Me.interchange)
                    .Parameters.AddWithValue("pinterchangeDate", Me.interchangeDate)
                    .Parameters.AddWithValue("pwaybill", Me.waybill)
                    ' A missing mynorrarix throws here. The catch returns False with no message.
                    .Parameters.AddWithValue("pnorrarixID", Me.mynorrarix.norrarixid)
                    .Parameters.AddWithValue("puserID", usID)
                    .Parameters.AddWithValue("pDriverName", Me.DriverName)
                    .ExecuteNonQuery()
                    ' When connect() returns False, the With block never runs and the function
                    ' ends without a Return, which yields the Boolean default False.
                    .Connection.Close()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Keyed only by the norrarix id; InterChangeWaybillId is not sent. Returns 1 on success
    ''' and 0 otherwise, including when connect() returns False.
    ''' </summary>
    Public Function deleteinterchangewaybill() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteinterchangewaybill"
                    ' Removes by norrarix id alone, so the procedure decides which rows belong to
                    ' that shipment.
                    .Parameters.AddWithValue("pnorrarixid", mynorrarix.norrarixid)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return 1
                End With
            End If
        Catch ex As MySqlException
            ' MySQL error 1451 means a foreign key still references the row. Other MySqlException
            ' numbers show nothing, and all of them fall through to the final Return 0.
            If ex.Number = 1451 Then
                'the record is in use.. cannot delete
                MsgBox("interchangewaybill in use", MsgBoxStyle.Critical, "Cannot delete")
            End If
        Catch ex As Exception
            ' This catch handles non-database errors, such as mynorrarix being Nothing, and shows
            ' their message.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Links Container to this entry through InterChangeWaybillId and shipmentcontainerid. It
    ''' returns False when connect() fails, by falling off the end, or when any error occurs. A
    ''' Nothing Container raises NullReferenceException, whose message is shown before False is
    ''' returned.
    ''' </summary>
    Public Function AddInterchangeContainer() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddInterchangeContainer"
                    .Parameters.AddWithValue("pIntWBID", Me.InterChangeWaybillId)
                    .Parameters.AddWithValue("pContainerID", Me.Container.shipmentcontainerid)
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
End Class

''' <summary>
''' A class with no members.
''' </summary>
Public Class trackingdeliverycontainer

End Class
