' Holds the data of one shipping container and moves it to and from a MySQL database, mostly
' through stored procedures and in two places through plain parameterized SQL. Each database
' function builds a fresh MySqlCommand on the connection in _cn, runs it only when connect()
' returns True, and closes that connection in its Finally block. Write functions read this
' object's own properties and also reach through the referenced master, Package, LogBook, Booking
' and YardContainer objects, so a caller must set the ones a function needs before calling it.
' List functions turn each row into a new shipmentcontainer through the positional constructor,
' filling only the columns their procedure returns and leaving the rest at defaults. Failures
' reach the caller as False or Nothing, with a MsgBox in some functions and silently in others.
Imports MySql.Data.MySqlClient
Imports System.Globalization
''' <summary>
''' Serializing an instance also serializes the objects it references, such as master, package,
''' logbook, booking and yard container, so their types must be serializable too.
''' </summary>
<Serializable>
Public Class shipmentcontainer
    ''' <summary>
    ''' Row id of this container. Edit, delete, permit and evacuate calls send it as the key; list
    ''' functions copy it from the row's container id column, while selectTransportContainernumbers
    ''' leaves it at 0.
    ''' </summary>
    Private _shipmentcontainerid As Integer
    ''' <summary>
    ''' Ocean master this container belongs to. Add and edit calls read its oceanmasterid; several
    ''' list functions build it from only the row's masterid column, and the rest leave it Nothing.
    ''' </summary>
    Private _master As OceanMaster
    Private _containerNumber As String
    ''' <summary>
    ''' Text sent as ppackageN on add and edit. Only searchshipmentcontainer and
    ''' selectshipmentcontainerbyid fill it from a row; the other list functions set it to "".
    ''' </summary>
    Private _packageN As String
    Private _grossWeight As Decimal
    ''' <summary>
    ''' Filled from the constructor's pcontainer argument and sent as pcontainertype.
    ''' </summary>
    Private _containerType As String
    Private _sealNumber As String
    ''' <summary>
    ''' Sent on add and edit, and by editContainerStatus together with only the id and the master
    ''' id.
    ''' </summary>
    Private _containerStatus As String
    Private _volume As Decimal
    ''' <summary>
    ''' Supplies packagetype, description and NoOfPkgs to the add and edit calls;
    ''' editPlentyTransportShipmentcontainer reads only the first two.
    ''' </summary>
    Private _package As package
    ''' <summary>
    ''' Supplies LogID to the transport add, edit and select calls, and both LogID and Customer to
    ''' EvacuateToShipYard.
    ''' </summary>
    Private _logbook As LogBook
    ''' <summary>
    ''' Read only for its bookingid, by EvacuateToShipYard and AddTerminalBLContainers.
    ''' </summary>
    Private _booking As booking
    ''' <summary>
    ''' Held on the object only. No function here sends it: the permit calls send a literal True or
    ''' False, and every list function passes False.
    ''' </summary>
    Private _containerPermit As Boolean
    ''' <summary>
    ''' A link id separate from shipmentcontainerid. It is filled by the four per-transaction list
    ''' functions and, from PettyCashTransID, by selectshipmentcontainer; every other list function
    ''' leaves it at 0.
    ''' </summary>
    Private _transContainerID As Integer
    ''' <summary>
    ''' Read only by EvacuateToShipYard, for its Yard's yardid. No list function here fills it, so
    ''' the caller must set it before that call.
    ''' </summary>
    Private _yardContainer As yardContainer

    Public Property ContainerPermit() As Boolean
        Get
            Return _containerPermit
        End Get
        Set(ByVal value As Boolean)
            _containerPermit = value
        End Set
    End Property

    Public Property Booking() As booking
        Get
            Return _booking
        End Get
        Set(ByVal value As booking)
            _booking = value
        End Set
    End Property

    Public Property LogBook() As LogBook
        Get
            Return _logbook
        End Get
        Set(ByVal value As LogBook)
            _logbook = value
        End Set
    End Property

    Public Property Package() As package
        Get
            Return _package
        End Get
        Set(ByVal value As package)
            _package = value
        End Set
    End Property

    Public Property shipmentcontainerid() As Integer
        Get
            Return _shipmentcontainerid
        End Get
        Set(ByVal value As Integer)
            _shipmentcontainerid = value
        End Set
    End Property

    Public Property containerNumber() As String
        Get
            Return _containerNumber
        End Get
        Set(ByVal value As String)
            _containerNumber = value
        End Set
    End Property

    Public Property master() As OceanMaster
        Get
            Return _master
        End Get
        Set(ByVal value As OceanMaster)
            _master = value
        End Set
    End Property

    Public Property packageN() As String
        Get
            Return _packageN
        End Get
        Set(ByVal value As String)
            _packageN = value
        End Set
    End Property

    Public Property grossWeight() As Decimal
        Get
            Return _grossWeight
        End Get
        Set(ByVal value As Decimal)
            _grossWeight = value
        End Set
    End Property

    Public Property containerType() As String
        Get
            Return _containerType
        End Get
        Set(ByVal value As String)
            _containerType = value
        End Set
    End Property

    Public Property sealNumber() As String
        Get
            Return _sealNumber
        End Get
        Set(ByVal value As String)
            _sealNumber = value
        End Set
    End Property

    Public Property containerStatus() As String
        Get
            Return _containerStatus
        End Get
        Set(ByVal value As String)
            _containerStatus = value
        End Set
    End Property

    Public Property volume() As Decimal
        Get
            Return _volume
        End Get
        Set(ByVal value As Decimal)
            _volume = value
        End Set
    End Property

    Public Property TransContainerID As Integer
        Get
            Return _transContainerID
        End Get
        Set(ByVal value As Integer)
            _transContainerID = value
        End Set
    End Property

    Public Property YardContainer As yardContainer
        Get
            Return Me._yardContainer
        End Get
        Set(ByVal value As yardContainer)
            Me._yardContainer = value
        End Set
    End Property
    ''' <summary>
    ''' Every parameter is optional. Integer and Decimal defaults of Nothing become 0, pcontainer
    ''' defaults to a null String, and the other text fields default to "". The list functions pass
    ''' arguments by position, so inserting or reordering a parameter shifts every call.
    ''' </summary>
    Sub New(Optional ByVal pshipmentcontainerid As Integer = Nothing,
            Optional ByVal pmaster As OceanMaster = Nothing,
            Optional ByVal pcontainerNumber As String = "",
            Optional ByVal ppackageN As String = "",
            Optional ByVal pgrossWeight As Decimal = Nothing,
            Optional ByVal pcontainer As String = Nothing,
            Optional ByVal psealNumber As String = "",
            Optional ByVal pcontainerStatus As String = "",
            Optional ByVal pvolume As Decimal = Nothing,
            Optional ByVal pPackage As package = Nothing,
            Optional ByVal pLogbook As LogBook = Nothing,
            Optional ByVal pBooking As booking = Nothing,
            Optional ByVal pContainerPermit As Boolean = False,
            Optional ByVal ptransContainerID As Integer = Nothing,
            Optional ByVal pYardContainer As yardContainer = Nothing)
        ' Some members are set through the field and some through the property. Each setter here
        ' only stores the value, so both routes give the same result. For example, New
        ' shipmentcontainer(5, Nothing) yields id 5, containerNumber "", containerType Nothing,
        ' grossWeight 0 and TransContainerID 0.
        _shipmentcontainerid = pshipmentcontainerid
        _master = pmaster
        _containerNumber = pcontainerNumber
        _packageN = ppackageN
        _grossWeight = pgrossWeight
        ' The argument named pcontainer lands in containerType. List functions pass their
        ' containertype or container column in this slot.
        containerType = pcontainer
        sealNumber = psealNumber
        containerStatus = pcontainerStatus
        _volume = pvolume
        Package = pPackage
        LogBook = pLogbook
        Booking = pBooking
        ContainerPermit = pContainerPermit
        TransContainerID = ptransContainerID
        YardContainer = pYardContainer
    End Sub

    ''' <summary>
    ''' Inserts a new container row from this object's own fields plus its master's id and three
    ''' Package fields. It returns True once the procedure has run.
    ''' </summary>
    Function addshipmentcontainer() As Boolean
        ' A fresh command per call, so no parameter from an earlier call carries over.
        Dim comm As New MySqlCommand

        Dim txtInfo As TextInfo = New CultureInfo("en-US", False).TextInfo

        Try
            ' When connect() returns False, nothing runs and control reaches End Function, so VB
            ' returns the default False with no message.
            If connect() Then
                With comm
                    ' The command runs on the connection in _cn. The Finally below closes that
                    ' connection whether or not the insert succeeded, so every later call depends
                    ' on connect() again.
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addshipmentcontainer"
                    ' Needs master and Package set. If either is Nothing, the exception goes to
                    ' the Catch, shows its message and returns False. Connector/NET binds
                    ' procedure parameters by name, so these names must equal the procedure's, and
                    ' the order of the Add calls does not matter.
                    .Parameters.AddWithValue("pmasterid", master.oceanmasterid)
                    ' AddWithValue takes the MySQL type from each value's .NET type, so volume and
                    ' grossWeight go out as Decimal and the text fields as strings.
                    .Parameters.AddWithValue("pvolume", volume)
                    .Parameters.AddWithValue("pcontainerNumber", containerNumber)
                    .Parameters.AddWithValue("ppackageN", packageN)
                    .Parameters.AddWithValue("pgrossWeight", grossWeight)
                    .Parameters.AddWithValue("pcontainertype", containerType)
                    .Parameters.AddWithValue("psealNumber", sealNumber)
                    .Parameters.AddWithValue("pcontainerStatus", containerStatus)
                    ' The package number text comes from packageN on this object, while type,
                    ' description and count come from the Package object.
                    .Parameters.AddWithValue("pPackageType", Me.Package.packagetype)
                    .Parameters.AddWithValue("pDescription", Me.Package.description)
                    .Parameters.AddWithValue("pNoOfPkgs", Me.Package.NoOfPkgs)
                    ' The new row's id is not read back. shipmentcontainerid keeps its prior
                    ' value, so a later edit or delete through this object sends that value.
                    .ExecuteNonQuery()
                End With
                ' True only means the procedure ran without an exception. The affected-row count
                ' that ExecuteNonQuery returns is discarded.
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Runs on every exit path, including a Return inside the Try. comm.Connection is still
            ' Nothing when connect() returned False or threw, because the assignment inside the If
            ' never ran, so the check keeps Close from being called on Nothing.
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Marks the permit on the database row named by shipmentcontainerid. No other field and none
    ''' of the referenced objects is read, so any object carrying the right id works.
    ''' </summary>
    Function AddContainerPermit() As Boolean
        Dim comm As New MySqlCommand

        Dim txtInfo As TextInfo = New CultureInfo("en-US", False).TextInfo

        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addContainerPermit"
                    ' Only the database row changes; the ContainerPermit property on this object
                    ' keeps its old value.
                    .Parameters.AddWithValue("pContainerPermit", True)
                    ' An id of 0, as on objects from selectTransportContainernumbers, is sent
                    ' unchanged.
                    .Parameters.AddWithValue("pcontainerID", Me.shipmentcontainerid)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Counterpart of AddContainerPermit: a different procedure name and a literal False, keyed by
    ''' the same id.
    ''' </summary>
    Function RemoveContainerPermit() As Boolean
        Dim comm As New MySqlCommand

        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "RemoveContainerPermit"
                    ' Only the database row changes; the ContainerPermit property on this object
                    ' keeps its old value.
                    .Parameters.AddWithValue("pContainerPermit", False)
                    .Parameters.AddWithValue("pcontainerID", Me.shipmentcontainerid)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Returns one lightweight object per row that the procedure yields for trnsid. The objects
    ''' carry only the three columns read below.
    ''' </summary>
    Function selectPettyCashContainer(ByVal trnsid As Integer) As ArrayList
        Dim comm As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectExpenseContainer"
                    ' Same procedure and argument as selectExpenseContainer, so both functions
                    ' return the same rows.
                    .Parameters.AddWithValue("pTransID", trnsid)
                    ' The reader is read to its end inside the Try. Return ls then passes through
                    ' the Finally, which closes the connection, but the list is already complete,
                    ' so the objects need no open connection.
                    dr = .ExecuteReader
                    Dim ls As New ArrayList
                    Dim container As shipmentcontainer
                    Do While dr.Read
                        ' Fills only id, number and TransContainerID. master, Package, LogBook and
                        ' Booking stay Nothing, so edit or add calls on these objects end in the
                        ' Catch. Each column read must be non-NULL, since DBNull does not convert
                        ' to Integer or String.
                        container = New shipmentcontainer(dr.Item("ContainerID"), Nothing, dr.Item("ContainerNumber"), "",
                                                  decimal.Zero, Nothing, "", "", decimal.Zero, Nothing, Nothing, Nothing, False, dr.Item("transContainerID"), Nothing)
                        ' ArrayList holds Object, so callers cast each item back to
                        ' shipmentcontainer. Example: a row with ContainerID 7, ContainerNumber
                        ' "ABC" and transContainerID 12 becomes an object with id 7, that number,
                        ' TransContainerID 12, and zero weight and volume.
                        ls.Add(container)
                    Loop
                    Return ls
                End With
            End If
        Catch ex As Exception
            ' After the message, control leaves through the Finally and reaches the closing Return
            ' Nothing.
            MsgBox(ex.Message)
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        ' Nothing means no connection or an error. A query with no rows returns an empty list
        ' instead.
        Return Nothing
    End Function

    ''' <summary>
    ''' Its row mapping matches selectPettyCashContainer. Option Strict is off for this code, since
    ''' the Object values from dr.Item go into Integer and String parameters without casts. A value
    ''' that cannot convert raises an exception that lands in the Catch.
    ''' </summary>
    Function selectExpenseContainer(ByVal trnsid As Integer) As ArrayList
        Dim comm As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectExpenseContainer"
                    .Parameters.AddWithValue("pTransID", trnsid)
                    dr = .ExecuteReader
                    Dim ls As New ArrayList
                    Dim container As shipmentcontainer
                    Do While dr.Read
                        container = New shipmentcontainer(dr.Item("ContainerID"), Nothing, dr.Item("ContainerNumber"), "",
                                                  decimal.Zero, Nothing, "", "", decimal.Zero, Nothing, Nothing, Nothing, False, dr.Item("transContainerID"), Nothing)
                        ls.Add(container)
                    Loop
                    Return ls
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Uses the same three-column mapping as the expense lists, over the interchange procedure,
    ''' keyed by trnsid.
    ''' </summary>
    Function selectInterChangeContainer(ByVal trnsid As Integer) As ArrayList
        Dim comm As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInterChangeContainer"
                    .Parameters.AddWithValue("pTransID", trnsid)
                    dr = .ExecuteReader
                    Dim ls As New ArrayList
                    Dim container As shipmentcontainer
                    Do While dr.Read
                        container = New shipmentcontainer(dr.Item("ContainerID"), Nothing, dr.Item("ContainerNumber"), "",
                                                  decimal.Zero, Nothing, "", "", decimal.Zero, Nothing, Nothing, Nothing, False, dr.Item("transContainerID"), Nothing)
                        ls.Add(container)
                    Loop
                    Return ls
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Uses the same three-column mapping over the petty-cash-request procedure. Its
    ''' TransContainerID values come from that procedure's transContainerID column.
    ''' </summary>
    Function selectPettyCashRequestContainer(ByVal trnsid As Integer) As ArrayList
        Dim comm As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPettyCashRequestContainer"
                    .Parameters.AddWithValue("pTransID", trnsid)
                    dr = .ExecuteReader
                    Dim ls As New ArrayList
                    Dim container As shipmentcontainer
                    Do While dr.Read
                        container = New shipmentcontainer(dr.Item("ContainerID"), Nothing, dr.Item("ContainerNumber"), "",
                                                  decimal.Zero, Nothing, "", "", decimal.Zero, Nothing, Nothing, Nothing, False, dr.Item("transContainerID"), Nothing)
                        ls.Add(container)
                    Loop
                    Return ls
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists container numbers and seals for the log held in this object's LogBook. The calling
    ''' object serves only as the source of that log id.
    ''' </summary>
    Function selectTransportContainernumbers() As ArrayList
        Dim comm As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectTransportContainers"
                    ' LogBook must be set; its LogID goes out under the parameter name pMasterID.
                    .Parameters.AddWithValue("pMasterID", LogBook.LogID)
                    dr = .ExecuteReader
                    Dim ls As New ArrayList
                    Dim container As shipmentcontainer
                    Do While dr.Read
                        ' Id and TransContainerID are 0, so these objects carry no row id for
                        ' edit, delete or permit calls.
                        container = New shipmentcontainer(0, Nothing, dr.Item("ContainerNumber"), "",
                                                  decimal.Zero, Nothing, dr.Item("sealNumber"), "", decimal.Zero, Nothing, New LogBook(dr.Item("LogId")), Nothing, False, 0, Nothing)
                        ls.Add(container)
                    Loop
                    Return ls
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Works from the id argument alone. No field of this object is read, so any instance can call
    ''' it. Example: for an object listed by selectExpenseContainer with TransContainerID 12, the
    ''' caller passes 12.
    ''' </summary>
    Function DeleteTransactionContainer(ByVal contransID As Integer) As Boolean
        Dim comm As New MySqlCommand

        Dim txtInfo As TextInfo = New CultureInfo("en-US", False).TextInfo

        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "DeleteExpenseTransactionContainer"
                    ' Takes the link id held in TransContainerID by the objects listed per
                    ' transaction, not shipmentcontainerid.
                    .Parameters.AddWithValue("pTransContainerID", contransID)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Same shape as DeleteTransactionContainer over a different procedure. Only the argument is
    ''' read.
    ''' </summary>
    Function DeleteInterchangeContainer(ByVal contransID As Integer) As Boolean
        Dim comm As New MySqlCommand

        Dim txtInfo As TextInfo = New CultureInfo("en-US", False).TextInfo

        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "DeleteInterchangeContainer"
                    ' Takes the link id held in TransContainerID by the objects from
                    ' selectInterChangeContainer, not shipmentcontainerid.
                    .Parameters.AddWithValue("pTransContainerID", contransID)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Inserts like addshipmentcontainer but adds pLogID. The new row's id is not read back here
    ''' either, so shipmentcontainerid keeps its prior value.
    ''' </summary>
    Function addTransportShipmentContainer() As Boolean
        Dim comm As New MySqlCommand

        Dim txtInfo As TextInfo = New CultureInfo("en-US", False).TextInfo

        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addTransportShipmentcontainer"
                    ' Needs LogBook, Package and master all set. The row is tied both to the log
                    ' through pLogID and to the ocean master through pMasterID.
                    .Parameters.AddWithValue("pLogID", Me.LogBook.LogID)
                    .Parameters.AddWithValue("pvolume", volume)
                    .Parameters.AddWithValue("pcontainerNumber", containerNumber)
                    .Parameters.AddWithValue("ppackageN", packageN)
                    .Parameters.AddWithValue("pgrossWeight", grossWeight)
                    .Parameters.AddWithValue("pcontainertype", containerType)
                    .Parameters.AddWithValue("psealNumber", sealNumber)
                    .Parameters.AddWithValue("pcontainerStatus", containerStatus)
                    .Parameters.AddWithValue("pPackageType", Me.Package.packagetype)
                    .Parameters.AddWithValue("pDescription", Me.Package.description)
                    .Parameters.AddWithValue("pNoOfPkgs", Me.Package.NoOfPkgs)
                    .Parameters.AddWithValue("pMasterID", master.oceanmasterid)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Records an evacuation for this container with the two given dates. The ids come from this
    ''' object and from its LogBook, YardContainer and Booking.
    ''' </summary>
    Function EvacuateToShipYard(ByVal EvacDate As Date, ByVal pETA As Date) As Boolean
        Dim comm As New MySqlCommand
        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "evacuatedToShipyard"
                    ' Requires LogBook with its Customer, YardContainer with its Yard, and
                    ' Booking. If any of them is Nothing, the call ends in the Catch and returns
                    ' False.
                    .Parameters.AddWithValue("pclientID", Me.LogBook.Customer.clientid)
                    .Parameters.AddWithValue("pYardID", Me.YardContainer.Yard.yardid)
                    .Parameters.AddWithValue("plogID", Me.LogBook.LogID)
                    ' Both dates go in as Date values, so no text formatting or culture setting
                    ' enters the call.
                    .Parameters.AddWithValue("pETA", pETA)
                    .Parameters.AddWithValue("pEvacDate", EvacDate)
                    ' shipmentcontainerid must name a real row. Objects from
                    ' selectTransportContainernumbers carry 0 and would send 0.
                    .Parameters.AddWithValue("pContainerID", Me.shipmentcontainerid)
                    .Parameters.AddWithValue("pBookingID", Me.Booking.bookingid)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            comm.Parameters.Clear()
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
        End Try
        ' Reached only when connect() returns False.
        Return False
    End Function
    ''' <summary>
    ''' Links the booking to the ocean master through the procedure. No field of the container
    ''' itself is sent, so only Booking and master need to be filled.
    ''' </summary>
    Function AddTerminalBLContainers() As Boolean
        Dim comm As New MySqlCommand

        Dim txtInfo As TextInfo = New CultureInfo("en-US", False).TextInfo

        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addTerminalBLContainers"
                    ' Needs Booking and master set; only their two ids are sent.
                    .Parameters.AddWithValue("pBookID", Me.Booking.bookingid)
                    .Parameters.AddWithValue("pMasterID", Me.master.oceanmasterid)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Errors here produce no message, because the Catch is empty; the caller just receives
    ''' Nothing.
    ''' </summary>
    Function searchshipmentcontainer(ByVal sql As String) As ArrayList
        Dim comm As New MySqlCommand
        Dim sqlSearch, likesql, orlike As String
        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    ' All three accumulators start empty, so the first word gets no leading group
                    ' separator and no leading " or ".
                    sqlSearch = ""
                    orlike = ""
                    likesql = ""
                    ' Each extra column adds one more "or" term per word, and all of those terms
                    ' share that word's placeholder.
                    Dim likeColumns = {"shipmentcontainername", "containerStatus"}
                    ' paramIndex counts words, not terms. If sql is Nothing, sql.Trim throws
                    ' before the loop, the empty Catch swallows it and Nothing comes back.
                    ' Whitespace-only input such as "   " trims to "" and takes the single "%%"
                    ' branch.
                    Dim paramIndex As Integer = 0
                    ' Empty words from double spaces are dropped. Only an empty input gives a "%%"
                    ' pattern, which matches every row whose column is not NULL.
                    For Each s In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        ' sqlSearch is still empty for the first word, so the first group gets no
                        ' leading ") or (".
                        likesql = likesql & sqlSearch
                        ' Reset for each word, so the first column of each group gets no leading "
                        ' or ".
                        orlike = ""
                        For Each l In likeColumns
                            likesql = likesql & orlike & l & " like @p" & paramIndex
                            orlike = " or "
                        Next
                        ' Only column names and placeholders go into the SQL text. Each word is
                        ' bound as its own parameter, numbered from @p0.
                        .Parameters.AddWithValue("@p" & paramIndex, "%" & s & "%")
                        paramIndex += 1
                        sqlSearch = ") or ("
                    Next
                    ' Worked example: the input "abc 20" yields ((shipmentcontainername like @p0
                    ' or containerStatus like @p0) or (shipmentcontainername like @p1 or
                    ' containerStatus like @p1)), with @p0 = "%abc%" and @p1 = "%20%". A row
                    ' matches if any one word appears in either column.
                    likesql = "select * from shipmentcontainers where (" & "(" & likesql & "))"
                    .CommandText = likesql
                    ' CommandType is set after CommandText; only the values in place at
                    ' ExecuteReader matter.
                    .CommandType = CommandType.Text
                    Dim ls As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim sp As shipmentcontainer
                    Do While dr.Read
                        ' Nine arguments are passed, so master, Package, LogBook, Booking and
                        ' YardContainer stay Nothing and TransContainerID stays 0. The add and
                        ' edit calls that read master or Package therefore end in their Catch on
                        ' these objects.
                        sp = New shipmentcontainer(dr.Item("shipmentcontainerid"), Nothing, dr.Item("shipmentcontainercontainerNumber"), dr.Item("shipmentcontainerpackageN"), dr.Item("shipmentcontainergrossWeight"), dr.Item("shipmentcontainercontainer"), dr.Item("shipmentcontainersealNumber"), dr.Item("containerStatus"), dr.Item("shipmentcontainertypeCode"))
                        ls.Add(sp)
                    Loop
                    ' The reader is closed before Return, so no reader is still open when the
                    ' Finally closes the connection.
                    dr.Close()
                    Return ls
                End With
            End If
        Catch ex As Exception
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        ' Reached after a swallowed exception or when connect() returns False.
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists the containers of one ocean master with their package details. Errors produce no
    ''' message, and the caller gets Nothing.
    ''' </summary>
    Function selectshipmentcontainer(ByVal mid As Integer) As ArrayList
        ' Objects from here carry a master and a Package but no LogBook. editshipmentcontainer and
        ' editContainerStatus can read what they need, while the transport edit calls, which read
        ' LogBook, end in their Catch.
        Dim comm As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectshipmentcontainer"
                    .Parameters.AddWithValue("pmasterid", mid)
                    dr = .ExecuteReader
                    Dim ls As New ArrayList
                    Dim container As shipmentcontainer
                    ' packageN is set to "" rather than read, so a later editshipmentcontainer on
                    ' one of these objects sends "" as ppackageN. The package object is built from
                    ' the packageDescription, PackageType and PackageQty columns.
                    Do While dr.Read
                        ' The 14th argument is ptransContainerID, filled here from
                        ' PettyCashTransID. ContainerPermit is always False in objects built by
                        ' these list functions, whatever the database holds.
                        container = New shipmentcontainer(dr.Item("containerid"), New OceanMaster(dr.Item("masterid")), dr.Item("containerNumber"), "",
                                                  dr.Item("grossWeight"), dr.Item("containertype"), dr.Item("Sealnumber"), dr.Item("containerStatus"), dr.Item("volume"),
                                        New package(0, Nothing, Nothing, dr.Item("packageDescription"), dr.Item("PackageType"), "", dr.Item("PackageQty")), Nothing, Nothing, False, dr.Item("PettyCashTransID"))
                        ls.Add(container)
                    Loop
                    dr.Close()
                    Return ls
                End With
            End If
        Catch ex As Exception
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Same shape as selectshipmentcontainer but keyed by house id. TransContainerID is left at 0,
    ''' and errors produce no message.
    ''' </summary>
    Function selectshipmentcontainerByHouseID(ByVal HseId As Integer) As ArrayList
        Dim comm As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectshipmentcontainerByHouseID"
                    ' These objects also have master and Package set, but TransContainerID is 0,
                    ' so they carry no link id for the Delete...Container calls.
                    .Parameters.AddWithValue("pHseId", HseId)
                    dr = .ExecuteReader
                    Dim ls As New ArrayList
                    Dim container As shipmentcontainer
                    Do While dr.Read
                        container = New shipmentcontainer(dr.Item("containerid"), New OceanMaster(dr.Item("masterid")), dr.Item("containerNumber"), "",
                                                  dr.Item("grossWeight"), dr.Item("containertype"), dr.Item("Sealnumber"), dr.Item("containerStatus"), dr.Item("volume"),
                                        New package(0, Nothing, Nothing, dr.Item("packageDescription"), dr.Item("PackageType"), "", dr.Item("PackageQty")), Nothing, Nothing, False, 0)
                        ls.Add(container)
                    Loop
                    dr.Close()
                    Return ls
                End With
            End If
        Catch ex As Exception
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Keyed by master id (with master 0, by the booking's log id lid), and each object gets a LogBook
    ''' holding that row's LogID. Errors produce no message.
    ''' </summary>
    Function selectTransportShipmentcontainer(ByVal mid As Integer, ByVal lid As Integer) As ArrayList
        Dim comm As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectTransportshipmentcontainer"
                    ' mid goes out under pLogID and lid under pBookingLogID.
                    .Parameters.AddWithValue("pLogID", mid)
                    .Parameters.AddWithValue("pBookingLogID", lid)
                    dr = .ExecuteReader
                    Dim ls As New ArrayList
                    Dim container As shipmentcontainer
                    Do While dr.Read
                        ' Each object gets a master, a Package and a LogBook, which covers
                        ' everything editTransportShipmentcontainer reads besides the object's own
                        ' fields.
                        container = New shipmentcontainer(dr.Item("containerid"), New OceanMaster(dr.Item("masterid")), dr.Item("containerNumber"), "",
                                                  dr.Item("grossWeight"), dr.Item("containertype"), dr.Item("Sealnumber"), dr.Item("containerStatus"), dr.Item("volume"),
                                        New package(0, Nothing, Nothing, dr.Item("packageDescription"), dr.Item("PackageType"), "", dr.Item("PackageQty")), New LogBook(dr.Item("LogID")), Nothing, False, 0)
                        ls.Add(container)
                    Loop
                    dr.Close()
                    Return ls
                End With
            End If
        Catch ex As Exception
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same row shape as selectTransportShipmentcontainer but keyed by client id. Errors produce no
    ''' message.
    ''' </summary>
    Function selectClientTransportshipmentcontainer(ByVal mid As Integer) As ArrayList
        Dim comm As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectClientTransportshipmentcontainer"
                    ' Here the single argument mid is sent as pClientID.
                    .Parameters.AddWithValue("pClientID", mid)
                    dr = .ExecuteReader
                    Dim ls As New ArrayList
                    Dim container As shipmentcontainer
                    Do While dr.Read
                        ' Objects get the same master, Package and LogBook as in
                        ' selectTransportShipmentcontainer, so the same edit calls can use them.
                        container = New shipmentcontainer(dr.Item("containerid"), New OceanMaster(dr.Item("masterid")), dr.Item("containerNumber"), "",
                                                  dr.Item("grossWeight"), dr.Item("containertype"), dr.Item("Sealnumber"), dr.Item("containerStatus"), dr.Item("volume"),
                                        New package(0, Nothing, Nothing, dr.Item("packageDescription"), dr.Item("PackageType"), "", dr.Item("PackageQty")), New LogBook(dr.Item("LogID")), Nothing, False, 0)
                        ls.Add(container)
                    Loop
                    dr.Close()
                    Return ls
                End With
            End If
        Catch ex As Exception
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Takes no parameters and returns every row the procedure yields. Package and master stay
    ''' Nothing, so editshipmentcontainer on these results ends in the Catch.
    ''' </summary>
    Function selectBookingContainers() As ArrayList
        ' Objects from here carry a LogBook but no Booking or YardContainer, so EvacuateToShipYard
        ' on them ends in the Catch.
        Dim comm As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectBookingContainers"
                    dr = .ExecuteReader
                    Dim ls As New ArrayList
                    Dim container As shipmentcontainer
                    Do While dr.Read
                        ' The LogBook is built positionally from logID and Billoflading, plus a
                        ' yard from YardID whose shippingagent holds only the shippingagentname
                        ' column. The other slots get fixed Nothing, "", True or False values.
                        container = New shipmentcontainer(dr.Item("containerid"), Nothing, dr.Item("containerNumber"), "",
                                                  dr.Item("grossWeight"), dr.Item("containertype"), dr.Item("Sealnumber"), dr.Item("containerStatus"), dr.Item("volume"),
                                                       Nothing, New LogBook(dr.Item("logID"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", dr.Item("Billoflading"), Nothing, True, "", Nothing, "", False, New yard(dr.Item("YardID"), "", New shippingagent(0, dr.Item("shippingagentname"), "", "", "", "", "", "", "")), Nothing))
                        ls.Add(container)
                    Loop
                    dr.Close()
                    Return ls
                End With
            End If
        Catch ex As Exception
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        Return Nothing
    End Function
    Function selectBookedContainers() As ArrayList
        Dim comm As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Takes no argument; every row the procedure yields is returned.
                    .CommandText = "selectBookedContainers"
                    dr = .ExecuteReader
                    Dim ls As New ArrayList
                    Dim container As shipmentcontainer
                    Do While dr.Read
                        ' Same shape as selectBookingContainers, but DateBooked is also passed
                        ' into the LogBook.
                        container = New shipmentcontainer(dr.Item("containerid"), Nothing, dr.Item("containerNumber"), "",
                                                  dr.Item("grossWeight"), dr.Item("containertype"), dr.Item("Sealnumber"), dr.Item("containerStatus"), dr.Item("volume"),
                                                       Nothing, New LogBook(dr.Item("logID"), Nothing, Nothing, dr.Item("DateBooked"), Nothing, Nothing, Nothing, Nothing, Nothing, "", dr.Item("Billoflading"), Nothing, True, "", Nothing, "", False, New yard(dr.Item("YardID"), "", New shippingagent(0, dr.Item("shippingagentname"), "", "", "", "", "", "", "")), Nothing))
                        ls.Add(container)
                    Loop
                    dr.Close()
                    Return ls
                End With
            End If
        Catch ex As Exception
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Rewrites the row named by shipmentcontainerid with all of this object's fields and three
    ''' Package fields.
    ''' </summary>
    Function editshipmentcontainer() As Boolean
        Dim comm As New MySqlCommand
        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editshipmentcontainer"
                    ' Needs master and Package set. Every field is sent, including any still at
                    ' its constructor default.
                    .Parameters.AddWithValue("pcontainerid", shipmentcontainerid)
                    ' Objects from selectshipmentcontainer, selectshipmentcontainerByHouseID and
                    ' the two transport-shipment lists have both master and Package. Those from
                    ' the other lists lack one or both.
                    .Parameters.AddWithValue("pmasterid", master.oceanmasterid)
                    .Parameters.AddWithValue("ppackageN", packageN)
                    .Parameters.AddWithValue("pgrossWeight", grossWeight)
                    .Parameters.AddWithValue("pcontainertype", containerType)
                    .Parameters.AddWithValue("psealNumber", sealNumber)
                    .Parameters.AddWithValue("pcontainerStatus", containerStatus)
                    .Parameters.AddWithValue("pcontainerNumber", containerNumber)
                    .Parameters.AddWithValue("pvolume", volume)
                    .Parameters.AddWithValue("pPackageType", Me.Package.packagetype)
                    .Parameters.AddWithValue("pDescription", Me.Package.description)
                    .Parameters.AddWithValue("pNoOfPkgs", Me.Package.NoOfPkgs)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Sends the status alone with the id and the master id, so the other fields on the object need
    ''' not be filled.
    ''' </summary>
    Function editContainerStatus() As Boolean
        Dim comm As New MySqlCommand
        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "EditContainerStatus"
                    ' Sends only id, master id and status; master must be set.
                    .Parameters.AddWithValue("pcontainerid", shipmentcontainerid)
                    ' Objects from selectshipmentcontainerbyid have a master but no Package. This
                    ' call reads only master, so it can run on them.
                    .Parameters.AddWithValue("pMasterID", master.oceanmasterid)
                    .Parameters.AddWithValue("pStatus", containerStatus)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Rewrites a transport container row and needs master, Package and LogBook.
    ''' </summary>
    Function editTransportShipmentcontainer() As Boolean
        Dim comm As New MySqlCommand
        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editTransportShipmentContainer"
                    ' Like editshipmentcontainer but also sends pLogID, so LogBook must be set
                    ' too.
                    .Parameters.AddWithValue("pcontainerid", shipmentcontainerid)
                    ' Among the list functions, only selectTransportShipmentcontainer and
                    ' selectClientTransportshipmentcontainer return objects with all three set.
                    .Parameters.AddWithValue("pLogID", Me.LogBook.LogID)
                    .Parameters.AddWithValue("ppackageN", packageN)
                    .Parameters.AddWithValue("pgrossWeight", grossWeight)
                    .Parameters.AddWithValue("pcontainertype", containerType)
                    .Parameters.AddWithValue("psealNumber", sealNumber)
                    .Parameters.AddWithValue("pcontainerStatus", containerStatus)
                    .Parameters.AddWithValue("pcontainerNumber", containerNumber)
                    .Parameters.AddWithValue("pvolume", volume)
                    .Parameters.AddWithValue("pPackageType", Me.Package.packagetype)
                    .Parameters.AddWithValue("pDescription", Me.Package.description)
                    .Parameters.AddWithValue("pNoOfPkgs", Me.Package.NoOfPkgs)
                    .Parameters.AddWithValue("pMasterID", master.oceanmasterid)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' A narrower edit than editTransportShipmentcontainer. Weight, number, volume, packageN,
    ''' package count, master and log are not sent, so they need not be filled.
    ''' </summary>
    Function editPlentyTransportShipmentcontainer() As Boolean
        Dim comm As New MySqlCommand
        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editPlentyTransportShipmentContainer"
                    ' Sends only the type, status, package type and description. Package must be
                    ' set; master and LogBook are not read.
                    .Parameters.AddWithValue("pcontainerid", shipmentcontainerid)
                    .Parameters.AddWithValue("pcontainertype", containerType)
                    .Parameters.AddWithValue("pcontainerStatus", containerStatus)
                    .Parameters.AddWithValue("pPackageType", Me.Package.packagetype)
                    .Parameters.AddWithValue("pDescription", Me.Package.description)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
    End Function
    Function selectshipmentcontainerbyid(ByVal sid As Integer) As ArrayList
        Dim comm As New MySqlCommand
        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' This is plain SQL text. The CommandType set to Text just below replaces
                    ' StoredProcedure before ExecuteReader, and only the last assignment counts.
                    .CommandText = "select * from shipmentcontainers where id = @id"
                    .Parameters.AddWithValue("@id", sid)
                    .CommandType = CommandType.Text
                    Dim ls As New ArrayList
                    Dim dr = .ExecuteReader
                    Dim sp As shipmentcontainer
                    Do While dr.Read
                        ' Unlike the procedure-based lists, the column names here carry no prefix.
                        ' master is built from masterid but Package stays Nothing, so
                        ' editshipmentcontainer on these objects ends in its Catch.
                        sp = New shipmentcontainer(dr.Item("shipmentcontainerid"), New OceanMaster(dr.Item("masterid")), dr.Item("containerNumber"), dr.Item("packageN"), dr.Item("grossWeight"),
                                          dr.Item("container"), dr.Item("sealNumber"), dr.Item("containerStatus"), dr.Item("typeCode"))
                        ls.Add(sp)
                    Loop
                    dr.Close()
                    Return ls
                End With
            End If
        Catch ex As Exception
            ' Errors return Nothing with no message; the Finally still runs before the value
            ' reaches the caller.
            Return Nothing
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Deletes by id only; no other field and no referenced object is read.
    ''' </summary>
    Function deleteshipmentcontainer() As Boolean
        Dim comm As New MySqlCommand
        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteshipmentcontainer"
                    ' Deletes by shipmentcontainerid, so an object built with id 0 sends 0.
                    .Parameters.AddWithValue("pcontainerid", shipmentcontainerid)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            ' Shows the error with an exclamation icon and an empty title, unlike the plain MsgBox
            ' of the other functions.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return False
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Same id-only shape as deleteshipmentcontainer over the transport procedure; an id of 0 is
    ''' sent unchanged.
    ''' </summary>
    Function deleteTransportShipmentContainer() As Boolean
        Dim comm As New MySqlCommand
        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteTransportShipmentcontainer"
                    .Parameters.AddWithValue("pcontainerid", shipmentcontainerid)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return False
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
    End Function
    Function selectexpensevendor(ByVal vt As Char) As ArrayList
        Dim comm As New MySqlCommand
        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectexpensevendor"
                    ' vt is a single Char, sent as pvendortype.
                    .Parameters.AddWithValue("pvendortype", vt)
                    Dim ls As New ArrayList
                    Dim sp As shipmentcontainer
                    Dim dr = .ExecuteReader
                    Do While dr.Read
                        ' Passes only the first two constructor parameters, so every other field
                        ' takes its default. Example: a row with shipmentcontainerid 5 gives id 5,
                        ' containerNumber "", containerType Nothing and zero weight.
                        sp = New shipmentcontainer(dr.Item("shipmentcontainerid"), Nothing)
                        ls.Add(sp)
                    Loop
                    dr.Close()
                    Return ls
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Returns Nothing straight from the Catch after the message; the Finally runs before
            ' the value reaches the caller.
            Return Nothing
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists container numbers and statuses for the log in this object's LogBook. The calling
    ''' object supplies only LogBook.LogID.
    ''' </summary>
    Function selectLogContainernumbers() As ArrayList
        Dim comm As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectLogContainers"
                    ' LogBook must be set; its LogID selects the rows.
                    .Parameters.AddWithValue("pLogID", LogBook.LogID)
                    dr = .ExecuteReader
                    Dim ls As New ArrayList
                    Dim container As shipmentcontainer
                    Do While dr.Read
                        ' Fills only id, number, status and the LogBook's id and bill of lading.
                        ' TransContainerID stays 0, and the columns read must be non-NULL.
                        container = New shipmentcontainer(dr.Item("ContainerID"), Nothing, dr.Item("ContainerNumber"), "",
                                                  decimal.Zero, Nothing, "", dr.Item("ContainerStatus"), decimal.Zero, Nothing,
                                                       New LogBook(dr.Item("LogID"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", dr.Item("Billoflading")))
                        ' Each object's LogBook is new per row and not the caller's. The same
                        ' LogBook constructor form appears in the booking lists, cut short after
                        ' Billoflading.
                        ls.Add(container)
                    Loop
                    ' An empty result still yields an empty list. Nothing means that connect()
                    ' returned False or that an exception was shown.
                    Return ls
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        Return Nothing
    End Function
End Class
