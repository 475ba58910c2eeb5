''' <summary>
''' A waybill record together with its database calls. AddWaybill opens its own connection; the
''' other methods go through connect() and the shared _cn. Every method catches only MySqlException,
''' so other exceptions reach the caller.
''' </summary>
Public Class waybill
    ''' <summary>
    ''' Key of the record. Both editwaybill overloads and Deletewaybill send it as pwaybillid, and
    ''' every row mapping fills it from the waybillid column. AddWaybill and addNewWaybill do not
    ''' send it.
    ''' </summary>
    Private _waybillid As Integer
    ''' <summary>
    ''' selectwaybill, AddWaybill and the editwaybill with flags read its oceanmasterid.
    ''' selectwaybillByBillofLading reads its billoflading, and selectwaybillByContainerNo reads its
    ''' containernumber. Whichever field a call reads needs a set object, or a
    ''' NullReferenceException escapes the MySqlException handler.
    ''' </summary>
    Private _oceanmaster As OceanMaster
    ''' <summary>
    ''' AddWaybill and both editwaybill overloads send its norrarixid, and its billoflading is the
    ''' filter in selectwaybillByHouse. Row mappings fill billoflading from the housebilloflading
    ''' column.
    ''' </summary>
    Private _norrarix As norrarix
    ''' <summary>
    ''' AddWaybill, addNewWaybill, both editwaybill overloads and selectwaybill send clientid.
    ''' selectWarehouseWaybill ignores this field and takes the client id as an argument instead.
    ''' </summary>
    Private _client As client
    ''' <summary>
    ''' Sent upper-cased as pdrvname by AddWaybill and by the editwaybill with flags. The
    ''' parameterless editwaybill does not send it.
    ''' </summary>
    Private _drvname As String
    ''' <summary>
    ''' Sent upper-cased by AddWaybill and both editwaybill overloads. Of the row mappings, only
    ''' selectWarehouseWaybill fills it; the others pass "" in its position.
    ''' </summary>
    Private _drvLicense As String
    ''' <summary>
    ''' Sent upper-cased as pvehreg by AddWaybill and by the editwaybill with flags. It is filled
    ''' from the vehiclereg column, except in selectWarehouseWaybill and addNewWaybill, where it
    ''' stays "".
    ''' </summary>
    Private _vehReg As String
    ''' <summary>
    ''' Sent by AddWaybill and both editwaybill overloads. Every row mapping except addNewWaybill's
    ''' fills it from the remarks column.
    ''' </summary>
    Private _remarks As String
    ''' <summary>
    ''' Sent as pwbldate by AddWaybill, addNewWaybill and both editwaybill overloads. AddWithValue
    ''' takes the parameter's database type from this Date value.
    ''' </summary>
    Private _wblDate As Date
    ''' <summary>
    ''' Only userid is sent, by the same four calls that send wblDate. selectWarehouseWaybill builds
    ''' the User with id 0 and just the full name.
    ''' </summary>
    Private _user As User
    ''' <summary>
    ''' No call sends this value. It is only filled from the waybillnumber column of returned rows,
    ''' including the row that addNewWaybill gets back.
    ''' </summary>
    Private _waybillnumber As String
    ''' <summary>
    ''' AddWaybill and both editwaybill overloads send employeeid as ploadedby.
    ''' selectWarehouseWaybill also fills the last and middle names; the other mappings give only
    ''' the id and one name.
    ''' </summary>
    Private _loadedby As employee
    ''' <summary>
    ''' AddWaybill and the editwaybill with flags send both destinationID and destinationName. Rows
    ''' rebuild it with id 0 and only the name, so an object read back sends pDestinationID 0 if
    ''' passed to those calls unchanged.
    ''' </summary>
    Private _destination As destination
    ''' <summary>
    ''' Same type and handling as _destination, sent as pOriginId and pOrigin.
    ''' </summary>
    Private _origin As destination
    ''' <summary>
    ''' No call sends the package. Only selectwaybill and the lookups by bill of lading, house,
    ''' month and container fill it; elsewhere it stays Nothing.
    ''' </summary>
    Private _package As package

    ''' <summary>
    ''' Free-text destination, separate from the Destination object. Only the parameterless
    ''' editwaybill sends it, and only selectWarehouseWaybill fills it from a row; other objects
    ''' keep the constructor default "".
    ''' </summary>
    Private _outdestination As String

    ''' <summary>
    ''' The setters in this class store the value as given with no checks, so Nothing is accepted
    ''' and only surfaces when a database call dereferences it.
    ''' </summary>
    Public Property Destination() As destination
        Get
            Return _destination
        End Get
        Set(ByVal value As destination)
            _destination = value
        End Set
    End Property

    Public Property OutDestination() As String
        Get
            Return _outdestination
        End Get
        Set(ByVal value As String)
            _outdestination = value
        End Set
    End Property

    Public Property Origin() As destination
        Get
            Return _origin
        End Get
        Set(ByVal value As destination)
            _origin = value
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

    ''' <summary>
    ''' A caller can reassign this before an edit or delete to target another record; the id is sent
    ''' exactly as set.
    ''' </summary>
    Public Property waybillid() As Integer
        Get
            Return _waybillid
        End Get
        Set(ByVal value As Integer)
            _waybillid = value
        End Set
    End Property

    Public Property client() As client
        Get
            Return _client
        End Get
        Set(ByVal value As client)
            _client = value
        End Set
    End Property

    Public Property oceanmaster() As OceanMaster
        Get
            Return _oceanmaster
        End Get
        Set(ByVal value As OceanMaster)
            _oceanmaster = value
        End Set
    End Property

    Public Property norrarix() As norrarix
        Get
            Return _norrarix
        End Get
        Set(ByVal value As norrarix)
            _norrarix = value
        End Set
    End Property

    Public Property drvname() As String
        Get
            Return _drvname
        End Get
        Set(ByVal value As String)
            _drvname = value
        End Set
    End Property

    Public Property vehReg() As String
        Get
            Return _vehReg
        End Get
        Set(ByVal value As String)
            _vehReg = value
        End Set
    End Property

    Public Property drvLicense() As String
        Get
            Return _drvLicense
        End Get
        Set(ByVal value As String)
            _drvLicense = value
        End Set
    End Property

    Public Property user() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property

    Public Property LoadedBy() As employee
        Get
            Return _loadedby
        End Get
        Set(ByVal value As employee)
            _loadedby = value
        End Set
    End Property

    Public Property remarks() As String
        Get
            Return _remarks
        End Get
        Set(ByVal value As String)
            _remarks = value
        End Set
    End Property

    Public Property wblDate() As Date
        Get
            Return _wblDate
        End Get
        Set(ByVal value As Date)
            _wblDate = value
        End Set
    End Property

    Public Property WaybillNumber() As String
        Get
            Return _waybillnumber
        End Get
        Set(ByVal value As String)
            _waybillnumber = value
        End Set
    End Property

    ''' <summary>
    ''' Callers elsewhere pass these arguments by position, so reordering them, especially vehReg,
    ''' drvLicense and drvname, silently swaps fields. Omitted references stay Nothing, and a Date
    ''' of Nothing is DateTime.MinValue.
    ''' </summary>
    Public Sub New(Optional ByVal pwaybillid As Integer = 0,
                   Optional ByVal poceanmaster As OceanMaster = Nothing,
                   Optional ByVal pclient As client = Nothing,
                   Optional ByVal pvehReg As String = "",
                   Optional ByVal pdrvLicense As String = "",
                   Optional ByVal pdrvname As String = "",
                   Optional ByVal puser As User = Nothing,
                   Optional ByVal premarks As String = "",
                   Optional ByVal pwblDate As Date = Nothing,
                   Optional ByVal pWaybillnumber As String = "",
                   Optional ByVal pnorrarix As norrarix = Nothing,
                   Optional ByVal pLoadedBy As employee = Nothing,
                   Optional ByVal pOrigin As destination = Nothing,
                   Optional ByVal pDestination As destination = Nothing,
                   Optional ByVal pPackage As package = Nothing,
                   Optional ByVal pOutDestination As String = "")

        ' Each assignment goes through a property setter that only stores the value, so the order
        ' of these lines does not matter. LoadedBy is set out of parameter order with no effect.
        Me.waybillid = pwaybillid
        Me.oceanmaster = poceanmaster
        Me.client = pclient
        Me.LoadedBy = pLoadedBy
        Me.vehReg = pvehReg
        Me.drvLicense = pdrvLicense
        Me.drvname = pdrvname
        Me.user = puser
        Me.remarks = premarks
        Me.wblDate = pwblDate
        Me.WaybillNumber = pWaybillnumber
        Me.norrarix = pnorrarix
        Me.Origin = pOrigin
        Me.Destination = pDestination
        Me.Package = pPackage
        Me.OutDestination = pOutDestination

    End Sub
    ''' <summary>
    ''' Requires oceanmaster, user, client, norrarix, LoadedBy, Origin and Destination to be set.
    ''' drvname, drvLicense, vehReg and remarks must not be Nothing because ToUpper is called on
    ''' them. Whatever rows the procedure returns are mapped into new waybill objects.
    ''' </summary>
    Public Function AddWaybill(ByVal edtDrv As Boolean, ByVal edtLicense As Boolean) As ArrayList
        ' The list is created before the Try, so a run that returns no rows still yields an empty
        ' list rather than Nothing.
        Dim WaybillList As New ArrayList
        ' The connection string comes from GetConnectionString(). This method does not use
        ' connect() or _cn, so its connection is separate from the one the other methods close in
        ' their Finally blocks.
        Dim stringconnection As String = GetConnectionString()
        Try
            ' The Using blocks dispose the connection, command and reader whether control leaves
            ' them normally or by an exception. The connection is therefore already closed by the
            ' time the Catch runs.
            Using con As New MySql.Data.MySqlClient.MySqlConnection(stringconnection)
                ' Open happens inside the Try, so a MySqlException from opening goes to the same
                ' handler, and the method returns Nothing.
                con.Open()
                Using cmd As New MySql.Data.MySqlClient.MySqlCommand("addwaybill", con)
                    ' With StoredProcedure, the command text is the procedure name and parameters
                    ' are bound by their names. Each name given to AddWithValue must therefore
                    ' match a parameter of addwaybill.
                    cmd.CommandType = CommandType.StoredProcedure

                    ' AddWithValue infers the database type from the runtime value, so the Date
                    ' here is sent as a date-time value.
                    cmd.Parameters.AddWithValue("pwbldate", wblDate)
                    ' Driver name, licence, vehicle registration and remarks are stored
                    ' upper-cased using the current culture. Origin and destination names are sent
                    ' as they are.
                    cmd.Parameters.AddWithValue("pdrvname", drvname.ToUpper)
                    cmd.Parameters.AddWithValue("pdrvlicense", drvLicense.ToUpper)
                    ' Each object property below is dereferenced as the parameter is built. A
                    ' Nothing one throws NullReferenceException before any SQL runs; it is not a
                    ' MySqlException, so it propagates while the Using blocks still close the
                    ' connection.
                    cmd.Parameters.AddWithValue("pmasterid", oceanmaster.oceanmasterid)
                    cmd.Parameters.AddWithValue("pvehreg", vehReg.ToUpper)
                    cmd.Parameters.AddWithValue("puserid", user.userid)
                    cmd.Parameters.AddWithValue("pclientid", client.clientid)
                    cmd.Parameters.AddWithValue("premarks", remarks.ToUpper)
                    cmd.Parameters.AddWithValue("pnorrarixid", norrarix.norrarixid)
                    cmd.Parameters.AddWithValue("ploadedby", LoadedBy.employeeid)

                    ' Each place is sent twice, as id and as name. On objects read back from a row
                    ' the id is 0, as the mappings below show.
                    cmd.Parameters.AddWithValue("pOriginId", Origin.destinationID)
                    cmd.Parameters.AddWithValue("pDestinationID", Destination.destinationID)
                    cmd.Parameters.AddWithValue("pOrigin", Origin.destinationName)
                    ' Names go through unchanged, unlike the driver fields. An object read back
                    ' carries whatever text the Origin or Destination column held.
                    cmd.Parameters.AddWithValue("pDestination", Destination.destinationName)

                    ' Both flags are passed straight through; what they change is decided inside
                    ' the procedure.
                    cmd.Parameters.AddWithValue("pEditDriver", edtDrv)
                    cmd.Parameters.AddWithValue("pEditLicense", edtLicense)

                    ' ExecuteReader runs the procedure, and the loop below reads its rows forward
                    ' once.
                    Using dr As MySql.Data.MySqlClient.MySqlDataReader = cmd.ExecuteReader
                        ' Every column read below must be non-NULL. A DBNull cannot convert to the
                        ' Integer, String or Date constructor parameters, and the
                        ' InvalidCastException that follows is not caught by the MySqlException
                        ' handler.
                        While dr.Read
                            ' The licence is not read back and is left as "". Origin and
                            ' Destination get id 0 with only the name, and voyageStatus is always
                            ' "Expected" rather than read from the row.
                            Dim _waybill As New waybill(dr.Item("waybillid"),
                                                        New OceanMaster(dr.Item("oceanmasterid"),
                                                                        pbilloflading:=dr.Item("billoflading"),
                                                                        pstatus:="Expected"),
                                                        New client(dr.Item("clientid"), dr.Item("clientname")),
                                                        dr.Item("vehiclereg"),
                                                        "",
                                                        dr.Item("drivername"),
                                                        New User(dr.Item("userid"), dr.Item("fullname")),
                                                        dr.Item("remarks"),
                                                        dr.Item("waybilldate"),
                                                        dr.Item("waybillnumber"),
                                                        New norrarix(dr.Item("norrarixID"), pbilloflading:=dr.Item("housebilloflading")),
                                                        New employee(dr.Item("employeeid"), dr.Item("employeename")),
                                                        pOrigin:=New destination(0, dr.Item("Origin"), 0, 0),
                                                        pDestination:=New destination(0, dr.Item("Destination"), 0, 0))
                            ' Each row yields a fresh waybill, added in the order the procedure
                            ' returns them. The current object is not changed by the result.
                            WaybillList.Add(_waybill)

                        End While
                    End Using

                End Using


            End Using

        Catch myerror As MySql.Data.MySqlClient.MySqlException
            ' MySqlException.Number carries the server error code, and that code picks which
            ' message is shown.
            Select Case myerror.Number
                ' 1062 is the MySQL duplicate-key error number. Both branches only show a message.
                Case 1062
                    ' MsgBox is modal, so the method does not return until the user dismisses the
                    ' box. The same holds for every MsgBox in this class.
                    MsgBox("Duplicate entry, please check your values again." & vbNewLine & myerror.Message, vbOKOnly + vbCritical, "Duplicate Entry")
                Case Else
                    ' Any other server or connection error shows only the driver's message text.
                    MsgBox(myerror.Message)
            End Select
            ' Callers must read Nothing as failure and an empty list as success with no rows.
            Return Nothing
        End Try

        ' Reached after all Using blocks have closed. The list may be empty.
        Return WaybillList
    End Function
    'Add New Waybill Sql Procedure 
    Public Function addNewWaybill() As waybill
        ' Sends only date, user and client. The result holds just the id, client id, user id and
        ' number from the returned row. If several rows come back the last one wins. With no rows,
        ' or when connect() returns False, the result is Nothing.
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim ti = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Try
            ' connect() gates the call. When it returns False, nothing is sent and control falls
            ' through to the final Return Nothing with no message shown here.
            If connect() Then
                With cmd
                    ' The command runs on _cn, which the Finally block closes through
                    ' cmd.Connection.
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addNewWaybill"
                    ' Only these three values are sent; everything else about the new record is
                    ' left to the procedure.
                    .Parameters.AddWithValue("pwbldate", wblDate)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pclientid", client.clientid)
                    Dim dr As MySql.Data.MySqlClient.MySqlDataReader
                    ' ExecuteReader both runs the procedure and returns whatever rows it selects.
                    dr = .ExecuteReader
                    Dim _waybill As waybill = Nothing
                    While dr.Read
                        ' Named arguments leave every other field at its constructor default:
                        ' oceanmaster, norrarix, LoadedBy, Origin and Destination are Nothing, and
                        ' the strings are "". The result therefore cannot go to AddWaybill or the
                        ' editwaybill with flags until those are filled.
                        _waybill = New waybill(dr.Item("waybillid"),
                                               pclient:=New client(dr.Item("clientid")),
                                               puser:=New User(dr.Item("userid")),
                                               pWaybillnumber:=dr.Item("waybillnumber"))
                    End While
                    ' The reader is closed before Return. The Finally block still runs after the
                    ' Return.
                    dr.Close()
                    Return _waybill

                End With
            End If

        Catch myerror As MySql.Data.MySqlClient.MySqlException
            ' Both branches show the same message, so the 1062 case gets no different treatment
            ' here.
            Select Case myerror.Number
                Case 1062
                    MsgBox(myerror.Message)
                Case Else
                    MsgBox(myerror.Message)
            End Select
            ' This Return Nothing is the error result; the Finally still closes the connection
            ' afterwards.
            Return Nothing
        Finally
            ' Runs on success, on error and after Return alike, so the shared connection is closed
            ' after every call.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            ' Dispose runs even when connect() returned False and the command was never executed.
            cmd.Dispose()
        End Try
        ' Reached only when connect() returns False. cmd.Connection was never assigned in that
        ' case, so the Finally skips Close.
        Return Nothing
    End Function
    ''' <summary>
    ''' Updates the record identified by waybillid and maps the returned rows the same way as
    ''' AddWaybill. The same objects must be set and the same four strings must not be Nothing.
    ''' Returns Nothing on a MySQL error or when connect() returns False.
    ''' </summary>
    Public Function editwaybill(ByVal edtDrv As Boolean, ByVal edtLicnse As Boolean) As ArrayList
        ' The command is created before the Try so the Finally can always reach it, even when
        ' connect() fails.
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim ti = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Try

            If connect() Then


                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editwaybill"
                    ' The parameters are the same set as AddWaybill's plus pwaybillid.
                    .Parameters.AddWithValue("pwbldate", wblDate)
                    .Parameters.AddWithValue("pdrvname", drvname.ToUpper)
                    .Parameters.AddWithValue("pdrvlicense", drvLicense.ToUpper)
                    .Parameters.AddWithValue("pmasterid", oceanmaster.oceanmasterid)
                    .Parameters.AddWithValue("pvehreg", vehReg.ToUpper)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pclientid", client.clientid)
                    .Parameters.AddWithValue("premarks", remarks.ToUpper)
                    .Parameters.AddWithValue("pnorrarixid", norrarix.norrarixid)
                    ' waybillid is the only key sent, so it must be the id of an existing waybill.
                    .Parameters.AddWithValue("pwaybillid", waybillid)
                    ' ploadedby takes LoadedBy.employeeid, so LoadedBy must be set even when only
                    ' the date changes.
                    .Parameters.AddWithValue("ploadedby", LoadedBy.employeeid)

                    .Parameters.AddWithValue("pOriginId", Origin.destinationID)
                    .Parameters.AddWithValue("pDestinationID", Destination.destinationID)
                    .Parameters.AddWithValue("pOrigin", Origin.destinationName)
                    .Parameters.AddWithValue("pDestination", Destination.destinationName)

                    .Parameters.AddWithValue("pEditDriver", edtDrv)
                    .Parameters.AddWithValue("pEditLicense", edtLicnse)
                    Dim dr As MySql.Data.MySqlClient.MySqlDataReader
                    ' Rows returned here are mapped the same way as AddWaybill's, with no package
                    ' or container details.
                    dr = .ExecuteReader

                    ' A fresh list per call. An empty list means the procedure ran but returned no
                    ' rows.
                    Dim waybilllist As New ArrayList
                    While dr.Read
                        Dim _waybill As New waybill(dr.Item("waybillid"),
                                                    New OceanMaster(dr.Item("oceanmasterid"),
                                                                    pbilloflading:=dr.Item("billoflading"),
                                                                    pstatus:="Expected"),
                                                    New client(dr.Item("clientid"), dr.Item("clientname")),
                                                    dr.Item("vehiclereg"),
                                                    "",
                                                    dr.Item("drivername"),
                                                    New User(dr.Item("userid"), dr.Item("fullname")),
                                                    dr.Item("remarks"),
                                                    dr.Item("waybilldate"),
                                                    dr.Item("waybillnumber"),
                                                    New norrarix(dr.Item("norrarixID"), pbilloflading:=dr.Item("housebilloflading")),
                                                    New employee(dr.Item("employeeid"), dr.Item("employeename")),
                                                    pOrigin:=New destination(0, dr.Item("Origin"), 0, 0),
                                                    pDestination:=New destination(0, dr.Item("Destination"), 0, 0))


                        ' Returned objects are new instances. This object keeps the values it
                        ' sent, including the original casing of the driver fields.
                        waybilllist.Add(_waybill)

                    End While
                    ' Returning from inside the With and Try still runs the Finally, which closes
                    ' the connection after the list is built.
                    Return waybilllist


                End With
            End If
        Catch myerror As MySql.Data.MySqlClient.MySqlException
            Select Case myerror.Number
                Case 1062
                    MsgBox(myerror.Message)
                Case Else
                    MsgBox(myerror.Message)
            End Select
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
        ' Reached only when connect() returns False, so callers see the same Nothing as for a
        ' MySQL error.
        Return Nothing
    End Function

    'Edit New Waybill procedure
    Public Function editwaybill() As Boolean
        ' Sends no driver name, vehicle, master or origin. drvLicense and remarks must not be
        ' Nothing because ToUpper is called on them.
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try

            If connect() Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Calls editNewwaybill, not editwaybill, with a smaller parameter set.
                    .CommandText = "editNewwaybill"
                    .Parameters.AddWithValue("pwbldate", wblDate)
                    .Parameters.AddWithValue("pdrvlicense", drvLicense.ToUpper)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pclientid", client.clientid)
                    .Parameters.AddWithValue("premarks", remarks.ToUpper)
                    .Parameters.AddWithValue("pnorrarixid", norrarix.norrarixid)
                    ' waybillid selects the record to change. With the default 0, the call still
                    ' runs and returns True when no MySQL error occurs.
                    .Parameters.AddWithValue("pwaybillid", waybillid)
                    .Parameters.AddWithValue("ploadedby", LoadedBy.employeeid)
                    ' This procedure gets the free-text OutDestination rather than the Destination
                    ' object. Origin and Destination are not read, so they may be Nothing for this
                    ' call.
                    .Parameters.AddWithValue("pDestination", OutDestination)
                    ' ExecuteNonQuery discards any result set; only completion or an error matters
                    ' here.
                    .ExecuteNonQuery()
                    ' The affected-row count is not checked, so True does not prove that a row
                    ' with this waybillid was changed.
                    Return True
                End With
            End If
        Catch myerror As MySql.Data.MySqlClient.MySqlException
            Select Case myerror.Number
                Case 1062
                    ' A duplicate key (1062) returns False with no message, while other MySQL
                    ' errors show a message first.
                    Return False
                Case Else
                    MsgBox(myerror.Message)
            End Select
            ' Reached after the Else branch shows its message.
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
        ' Reached only when connect() returns False. A False result can therefore mean no
        ' connection, a duplicate key or another MySQL error.
        Return False
    End Function



    ''' <summary>
    ''' Only waybillid needs to be set for this call.
    ''' </summary>
    Public Function Deletewaybill() As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try

            If connect() Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' The procedure called is DeleteNewwaybill, with waybillid as its only input.
                    .CommandText = "DeleteNewwaybill"
                    ' With waybillid left at 0, the procedure still runs, and the method returns
                    ' True as long as no MySQL error occurs.
                    .Parameters.AddWithValue("pwaybillid", waybillid)
                    .ExecuteNonQuery()
                    ' True only means the procedure ran without a MySQL error. The affected-row
                    ' count is discarded, so an id that matches nothing still returns True.
                    Return True
                End With
            End If
        Catch myerror As MySql.Data.MySqlClient.MySqlException
            ' As in the parameterless editwaybill, error 1062 returns False silently, while other
            ' errors show a message first.
            Select Case myerror.Number
                Case 1062
                    Return False
                Case Else
                    MsgBox(myerror.Message)
            End Select
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
        ' Reached only when connect() returns False.
        Return False
    End Function


    ''' <summary>
    ''' Filters on oceanmaster.oceanmasterid and client.clientid, so both objects must be set.
    ''' Returns an empty list when nothing matches, and Nothing on a MySQL error or when connect()
    ''' returns False.
    ''' </summary>
    Public Function selectwaybill() As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim ti = New System.Globalization.CultureInfo("en-US", False).TextInfo

        Try
            If connect() Then


                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectwaybill"
                    ' Both values come from this object, so a waybill used as a query needs only
                    ' these two ids; its other fields are not read.
                    .Parameters.AddWithValue("pmasterid", oceanmaster.oceanmasterid)
                    .Parameters.AddWithValue("pclientid", client.clientid)
                    Dim dr As MySql.Data.MySqlClient.MySqlDataReader
                    dr = .ExecuteReader

                    ' A new list per call. Each row becomes a new waybill, and this object is not
                    ' changed.
                    Dim waybilllist As New ArrayList
                    While dr.Read
                        ' The container type gets only its name here, while the lookups by bill of
                        ' lading, house, month and container also set its size. The package has id
                        ' 0 and carries only its count and type.
                        Dim _waybill As New waybill(dr.Item("waybillid"),
                                                    New OceanMaster(dr.Item("oceanmasterid"),
                                                                    pbilloflading:=dr.Item("billoflading"),
                                                                    psailingdate:=dr.Item("sailingdate"),
                                                                    pcontainernumber:=dr.Item("Containernumber"),
                                                                    pcontainertype:=New containertype(pcontainertypename:=dr.Item("containertypename")),
                                                                    pCEPSRotation:=dr.Item("Cepsrotation"),
                                                                    pstatus:="Expected"),
                                                    New client(dr.Item("clientid"), dr.Item("clientname")),
                                                    dr.Item("vehiclereg"),
                                                    "",
                                                    dr.Item("drivername"),
                                                    New User(dr.Item("userid"), dr.Item("fullname")),
                                                    dr.Item("remarks"),
                                                    dr.Item("waybilldate"),
                                                    dr.Item("waybillnumber"),
                                                    New norrarix(dr.Item("norrarixid"), pbilloflading:=dr.Item("housebilloflading")),
                                                    New employee(dr.Item("employeeid"), dr.Item("employeename")),
                                                    pOrigin:=New destination(0, dr.Item("Origin"), 0, 0),
                                                    pDestination:=New destination(0, dr.Item("Destination"), 0, 0),
                                                    pPackage:=New package(0, pNoOfPkgs:=dr.Item("NoOfPkgs"), ppackagetype:=dr.Item("packagetype")))


                        waybilllist.Add(_waybill)


                    End While

                    ' Returned from inside the Try, so the Finally closes the connection after the
                    ' rows are read.
                    Return waybilllist
                End With
            End If

        Catch myerror As MySql.Data.MySqlClient.MySqlException
            Select Case myerror.Number
                Case 1062
                    MsgBox(myerror.Message)
                Case Else
                    MsgBox(myerror.Message)
            End Select
            ' An error gives Nothing, while a query with no matches gives a list with Count 0.
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returns False.
        Return Nothing
    End Function
    ''' <summary>
    ''' Filters on the vClid argument; the client property is not used.
    ''' </summary>
    Public Function selectWarehouseWaybill(ByVal vClid As Integer) As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim ti = New System.Globalization.CultureInfo("en-US", False).TextInfo

        Try
            If connect() Then


                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectWarehouseWaybill"
                    ' Only this argument is sent, so the object's own fields can all be unset for
                    ' this call.
                    .Parameters.AddWithValue("pclientid", vClid)

                    Dim dr As MySql.Data.MySqlClient.MySqlDataReader
                    dr = .ExecuteReader

                    Dim waybilllist As New ArrayList
                    While dr.Read
                        ' Positional arguments here land as vehReg = "", drvLicense = the License
                        ' column and drvname = "", so these rows carry a licence but no driver
                        ' name or vehicle. OceanMaster holds only the job number, the user id is
                        ' 0, and the destination comes back as OutDestination text while Origin
                        ' and Destination stay Nothing.
                        Dim _waybill As New waybill(dr.Item("waybillid"),
                                                    New OceanMaster(pJobNumber:=dr.Item("JobNumber"),
                                                                pstatus:="Expected"),
                                                    New client(dr.Item("clientid"), dr.Item("clientname"),
                                                                dr.Item("clientAddress"), pphone:=dr.Item("clientphone")),
                                                    "",
                                                    dr.Item("License"),
                                                    "",
                                                    New User(0, dr.Item("Fullname")),
                                                    dr.Item("remarks"),
                                                    dr.Item("waybilldate"),
                                                    dr.Item("waybillnumber"),
                                                    New norrarix(pbilloflading:=dr.Item("housebilloflading")),
                                                    New employee(dr.Item("employeeid"), dr.Item("loadedByName"), pLastName:=dr.Item("loadedByLastName"), pMiddleName:=dr.Item("loadedByMiddleName")),
                                                    pOutDestination:=dr.Item("Destination"))


                        ' Passed as they are to AddWaybill or the editwaybill with flags, these
                        ' objects fail on Origin, which is Nothing for every row here.
                        waybilllist.Add(_waybill)

                    End While
                    ' The Finally closes the connection after this Return.
                    Return waybilllist

                End With
            End If

        Catch myerror As MySql.Data.MySqlClient.MySqlException
            Select Case myerror.Number
                Case 1062
                    MsgBox(myerror.Message)
                Case Else
                    MsgBox(myerror.Message)
            End Select
            ' Same Nothing as when connect() returns False, so an error and no connection look
            ' alike to the caller.
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Only oceanmaster.billoflading is read from this object, so only that field needs to be set.
    ''' </summary>
    Public Function selectwaybillByBillofLading() As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim ti = New System.Globalization.CultureInfo("en-US", False).TextInfo

        Try
            If connect() Then


                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectwaybillByBillofLading"
                    ' The bill of lading is the only input. An oceanmaster object must exist even
                    ' if none of its other fields are set.
                    .Parameters.AddWithValue("pBillofLading", oceanmaster.billoflading)
                    Dim dr As MySql.Data.MySqlClient.MySqlDataReader
                    dr = .ExecuteReader

                    Dim waybilllist As New ArrayList
                    While dr.Read
                        ' containersize comes from the ContainerType column and typeName from
                        ' containertypename; the two are separate columns.
                        Dim _waybill As New waybill(dr.Item("waybillid"),
                                                    New OceanMaster(dr.Item("oceanmasterid"), pnoofunits:=dr.Item("NoOfUnits"),
                                                                    pbilloflading:=dr.Item("billoflading"),
                                                                    psailingdate:=dr.Item("sailingdate"),
                                                                    pcontainernumber:=dr.Item("Containernumber"),
                                                                    pcontainertype:=New containertype(pcontainertypename:=dr.Item("containertypename"), pcontainertype:=dr.Item("ContainerType")),
                                                                    pCEPSRotation:=dr.Item("Cepsrotation"),
                                                                    pstatus:="Expected"),
                                                    New client(dr.Item("clientid"), dr.Item("clientname")),
                                                    dr.Item("vehiclereg"),
                                                    "",
                                                    dr.Item("drivername"),
                                                    New User(dr.Item("userid"), dr.Item("fullname")),
                                                    dr.Item("remarks"),
                                                    dr.Item("waybilldate"),
                                                    dr.Item("waybillnumber"),
                                                    New norrarix(dr.Item("norrarixid"), pbilloflading:=dr.Item("housebilloflading")),
                                                    New employee(dr.Item("employeeid"), dr.Item("employeename")),
                                                    pOrigin:=New destination(0, dr.Item("Origin"), 0, 0),
                                                    pDestination:=New destination(0, dr.Item("Destination"), 0, 0),
                                                    pPackage:=New package(0, pdescription:=dr.Item("Description"),
                                                        pNoOfPkgs:=dr.Item("NoOfPkgs"), ppackagetype:=dr.Item("packagetype")))


                        ' Compared with selectwaybill, these rows also carry NoOfUnits, the
                        ' container size and the package description.
                        waybilllist.Add(_waybill)


                    End While

                    ' The Finally closes the connection once this list has been returned.
                    Return waybilllist
                End With
            End If

        Catch myerror As MySql.Data.MySqlClient.MySqlException
            Select Case myerror.Number
                Case 1062
                    MsgBox(myerror.Message)
                Case Else
                    MsgBox(myerror.Message)
            End Select
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returns False.
        Return Nothing
    End Function

    ''' <summary>
    ''' Reads Me.norrarix.billoflading, so the house object must be set before the call.
    ''' </summary>
    Public Function selectwaybillByHouse() As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim ti = New System.Globalization.CultureInfo("en-US", False).TextInfo

        Try
            If connect() Then


                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectwaybillByHouse"
                    .Parameters.AddWithValue("pBillofLading", Me.norrarix.billoflading)
                    Dim dr As MySql.Data.MySqlClient.MySqlDataReader
                    dr = .ExecuteReader

                    Dim waybilllist As New ArrayList
                    While dr.Read
                        ' The mapping matches selectwaybillByBillofLading column for column, so
                        ' both procedures must return the same column names.
                        Dim _waybill As New waybill(dr.Item("waybillid"),
                                                    New OceanMaster(dr.Item("oceanmasterid"), pnoofunits:=dr.Item("NoOfUnits"),
                                                                    pbilloflading:=dr.Item("billoflading"),
                                                                    psailingdate:=dr.Item("sailingdate"),
                                                                    pcontainernumber:=dr.Item("Containernumber"),
                                                                    pcontainertype:=New containertype(pcontainertypename:=dr.Item("containertypename"), pcontainertype:=dr.Item("ContainerType")),
                                                                    pCEPSRotation:=dr.Item("Cepsrotation"),
                                                                    pstatus:="Expected"),
                                                    New client(dr.Item("clientid"), dr.Item("clientname")),
                                                    dr.Item("vehiclereg"),
                                                    "",
                                                    dr.Item("drivername"),
                                                    New User(dr.Item("userid"), dr.Item("fullname")),
                                                    dr.Item("remarks"),
                                                    dr.Item("waybilldate"),
                                                    dr.Item("waybillnumber"),
                                                    New norrarix(dr.Item("norrarixid"), pbilloflading:=dr.Item("housebilloflading")),
                                                    New employee(dr.Item("employeeid"), dr.Item("employeename")),
                                                    pOrigin:=New destination(0, dr.Item("Origin"), 0, 0),
                                                    pDestination:=New destination(0, dr.Item("Destination"), 0, 0),
                                                    pPackage:=New package(0, pdescription:=dr.Item("Description"),
                                                        pNoOfPkgs:=dr.Item("NoOfPkgs"), ppackagetype:=dr.Item("packagetype")))


                        waybilllist.Add(_waybill)


                    End While

                    ' The Finally closes the connection once this list has been returned.
                    Return waybilllist
                End With
            End If

        Catch myerror As MySql.Data.MySqlClient.MySqlException
            Select Case myerror.Number
                Case 1062
                    MsgBox(myerror.Message)
                Case Else
                    MsgBox(myerror.Message)
            End Select
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returns False.
        Return Nothing
    End Function
    ''' <summary>
    ''' No parameters are sent, so which month is listed is decided inside the procedure.
    ''' </summary>
    Public Function selectwaybillMonth() As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim ti = New System.Globalization.CultureInfo("en-US", False).TextInfo

        Try
            If connect() Then


                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' No parameters are added, and no field of this object is read, so any waybill
                    ' instance can make this call.
                    .CommandText = "selectwaybillMonth"

                    Dim dr As MySql.Data.MySqlClient.MySqlDataReader
                    dr = .ExecuteReader

                    Dim waybilllist As New ArrayList
                    While dr.Read
                        ' Same mapping as the bill-of-lading and house lookups, so this procedure
                        ' must return the same columns, including Description and NoOfUnits.
                        Dim _waybill As New waybill(dr.Item("waybillid"),
                                                    New OceanMaster(dr.Item("oceanmasterid"), pnoofunits:=dr.Item("NoOfUnits"),
                                                                    pbilloflading:=dr.Item("billoflading"),
                                                                    psailingdate:=dr.Item("sailingdate"),
                                                                    pcontainernumber:=dr.Item("Containernumber"),
                                                                    pcontainertype:=New containertype(pcontainertypename:=dr.Item("containertypename"), pcontainertype:=dr.Item("ContainerType")),
                                                                    pCEPSRotation:=dr.Item("Cepsrotation"),
                                                                    pstatus:="Expected"),
                                                    New client(dr.Item("clientid"), dr.Item("clientname")),
                                                    dr.Item("vehiclereg"),
                                                    "",
                                                    dr.Item("drivername"),
                                                    New User(dr.Item("userid"), dr.Item("fullname")),
                                                    dr.Item("remarks"),
                                                    dr.Item("waybilldate"),
                                                    dr.Item("waybillnumber"),
                                                    New norrarix(dr.Item("norrarixid"), pbilloflading:=dr.Item("housebilloflading")),
                                                    New employee(dr.Item("employeeid"), dr.Item("employeename")),
                                                    pOrigin:=New destination(0, dr.Item("Origin"), 0, 0),
                                                    pDestination:=New destination(0, dr.Item("Destination"), 0, 0),
                                                    pPackage:=New package(0, pdescription:=dr.Item("Description"),
                                                        pNoOfPkgs:=dr.Item("NoOfPkgs"), ppackagetype:=dr.Item("packagetype")))


                        waybilllist.Add(_waybill)

                    End While
                    ' The Finally closes the connection once this list has been returned.
                    Return waybilllist


                End With
            End If

        Catch myerror As MySql.Data.MySqlClient.MySqlException
            Select Case myerror.Number
                Case 1062
                    MsgBox(myerror.Message)
                Case Else
                    MsgBox(myerror.Message)
            End Select
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returns False.
        Return Nothing
    End Function
    ''' <summary>
    ''' Only oceanmaster.containernumber is read from this object.
    ''' </summary>
    Public Function selectwaybillByContainerNo() As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim ti = New System.Globalization.CultureInfo("en-US", False).TextInfo

        Try

            If connect() Then


                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectwaybillByContainerNo"
                    .Parameters.AddWithValue("pContainerNumber", oceanmaster.containernumber)
                    Dim dr As MySql.Data.MySqlClient.MySqlDataReader
                    dr = .ExecuteReader

                    Dim waybilllist As New ArrayList
                    While dr.Read
                        ' The mapping matches the other lookups that fill the container size and
                        ' the package description.
                        Dim _waybill As New waybill(dr.Item("waybillid"),
                                                    New OceanMaster(dr.Item("oceanmasterid"), pnoofunits:=dr.Item("NoOfUnits"),
                                                                    pbilloflading:=dr.Item("billoflading"),
                                                                    psailingdate:=dr.Item("sailingdate"),
                                                                    pcontainernumber:=dr.Item("Containernumber"),
                                                                    pcontainertype:=New containertype(pcontainertypename:=dr.Item("containertypename"), pcontainertype:=dr.Item("ContainerType")),
                                                                    pCEPSRotation:=dr.Item("Cepsrotation"),
                                                                     pstatus:="Expected"),
                                                    New client(dr.Item("clientid"), dr.Item("clientname")),
                                                    dr.Item("vehiclereg"),
                                                    "",
                                                    dr.Item("drivername"),
                                                    New User(dr.Item("userid"), dr.Item("fullname")),
                                                    dr.Item("remarks"),
                                                    dr.Item("waybilldate"),
                                                    dr.Item("waybillnumber"),
                                                    New norrarix(dr.Item("norrarixid"), pbilloflading:=dr.Item("housebilloflading")),
                                                    New employee(dr.Item("employeeid"), dr.Item("employeename")),
                                                    pOrigin:=New destination(0, dr.Item("Origin"), 0, 0),
                                                    pDestination:=New destination(0, dr.Item("Destination"), 0, 0),
                                                    pPackage:=New package(0, pdescription:=dr.Item("Description"),
                                                        pNoOfPkgs:=dr.Item("NoOfPkgs"), ppackagetype:=dr.Item("packagetype")))


                        waybilllist.Add(_waybill)

                    End While
                    ' The list is returned first, and the Finally then closes the connection.
                    Return waybilllist


                End With
            End If

        Catch myerror As MySql.Data.MySqlClient.MySqlException
            Select Case myerror.Number
                Case 1062
                    MsgBox(myerror.Message)
                Case Else
                    MsgBox(myerror.Message)
            End Select
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returns False. Every select method in this class ends this
        ' way, so callers must handle Nothing as well as an empty list.
        Return Nothing
    End Function
End Class
