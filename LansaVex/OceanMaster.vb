' Holds one ocean master record (bill of lading, voyage, ports, agents, vessel, container counts
' and job data) and writes it to MySQL through stored procedures. Callers fill the object through
' the long optional-parameter constructor or the properties, then call one of the write methods.
' Each write method calls connect(), points a stored-procedure command at _cn, sends values taken
' from the current properties, and closes the connection in Finally. addoceanmaster returns a new
' OceanMaster built from the row the procedure returns, and the other writers return True or
' False. MySqlExceptions are caught and turned into Nothing or False, while any other exception
' reaches the caller.
Imports MySql.Data.MySqlClient
Imports System.Globalization

<Serializable>
Partial Public Class OceanMaster

#Region "Attributes*************************************************************************************************************"

    ''' <summary>
    ''' Database key of the record. Every update method sends it to pick the row, so it must hold
    ''' the saved record's key before they are called. The constructor default is 0.
    ''' </summary>
    Private _oceanmasterid As Integer
    Private _eta As Date
    Private _voyage As String
    Private _noofunits As Integer
    Private _billoflading As String
    Private _bookingnumber As String
    Private _sailingdate As Date
    ''' <summary>
    ''' Related records are held as whole objects, but the write methods send only their id fields.
    ''' Any that a method reads must be non-Nothing, or a NullReferenceException passes straight
    ''' through the MySqlException-only Catch.
    ''' </summary>
    Private _portofloading As port
    Private _portofdischarge As port
    Private _shippingline As shippingline
    Private _destshipsagent As shippingagent
    Private _grossweight As Decimal
    Private _volume As Decimal
    Private _forwardingagent As shippingagent
    Private _destinationagent As shippingagent
    ''' <summary>
    ''' Defaults to "Expected" through the constructor. addoceanmaster sends it in its stored case,
    ''' without upper-casing.
    ''' </summary>
    Private _status As String
    Private _loadingterminal As terminal
    Private _mastervessel As vessel
    Private _containernumber As String
    Private _user As User
    ''' <summary>
    ''' Serves two methods: addoceanmaster sends it as pstamp, and EditDateReceived sends it as the
    ''' received date.
    ''' </summary>
    Private _stamp As Date
    Private _direction As String
    Private _sealnumber As String
    Private _containertype As containertype
    Private _cepsRotation As String
    Private _portoftransit As port
    Private _dischargeterminal As terminal
    Private _rotationDate As Date
    Private _jobNumber As String
    Private _jobType As String 'AGENCY, AIR, INVENTORY, AUTO, PROJECT, ENA, COLD, DOMESTIC
    Private _boxFileNo As String
    ''' <summary>
    ''' Only stored and returned by this class; none of the write methods sends it.
    ''' </summary>
    Private _house As norrarix
    Private _declarationNo As String
    Private _ContainerMix As String
    ''' <summary>
    ''' T20FT, F40FT and CARLCL are sent by addoceanmaster. TUEs is never set by the constructor, so
    ''' it stays 0 until a caller assigns it.
    ''' </summary>
    Private _20FT As Integer  'Changed from Int16 to Integer
    Private _40FT As Integer  'Changed from Int16 to Integer
    Private _TUEs As Integer  'Changed from Int16 to Integer
    Private _CARLCL As Integer  'Changed from Int16 to Integer
    Private _ExWH As Boolean 'Changed from String to Boolean
    ''' <summary>
    ''' ContainersDelivered is the only count UpdateContainersLeft sends. ContainersLeft is not
    ''' written back by any method here.
    ''' </summary>
    Private _ContainersDelivered As Integer  'Changed from Int16 to Integer
    Private _ContainersLeft As Integer  'Changed from Int16 to Integer
    Private _airfreight As Boolean
    ''' <summary>
    ''' LCL and FCL are separate fields set independently from two integer arguments. Nothing in
    ''' this class ties one to the other.
    ''' </summary>
    Private _LCL As Boolean  '0 = FCL, 1 = LCL
    Private _FCL As Boolean  '0 = LCL, 1 = FCL
    Private _dept As dept
    Private _estimateBL As Boolean
    Private _shipmentContainer As shipmentcontainer
    Private _jobAttrib As String
    Private _DaysInPort As Integer
    ''' <summary>
    ''' Defaults to 7 through the constructor when no value is given, not 0.
    ''' </summary>
    Private _FreeDemurrageDays As Integer
#End Region
    Public Property House() As norrarix
        Get
            Return _house
        End Get
        Set(ByVal value As norrarix)
            _house = value
        End Set
    End Property

    ''' <summary>
    ''' Stored and returned upper-cased, so "ab12" set here reads back as "AB12". The value must not
    ''' be Nothing, because ToUpper is called on it in both directions.
    ''' </summary>
    Public Property DeclarationNumber() As String
        Get
            Return _declarationNo.ToUpper
        End Get
        Set(ByVal value As String)
            _declarationNo = value.ToUpper
        End Set
    End Property

    ''' <summary>
    ''' Uses the same upper-casing as DeclarationNumber. The constructor's "" default keeps the
    ''' field non-Nothing, so the getter can run on a fresh object.
    ''' </summary>
    Public Property BoxFileNo() As String
        Get
            Return _boxFileNo.ToUpper
        End Get
        Set(ByVal value As String)
            _boxFileNo = value.ToUpper
        End Set
    End Property

    Public Property JobNumber As String
        Get
            Return _jobNumber
        End Get
        Set(value As String)
            _jobNumber = value
        End Set
    End Property

    Public Property JobType As String
        Get
            Return _jobType
        End Get
        Set(value As String)
            _jobType = value
        End Set
    End Property


    Public Property oceanmasterid() As Integer
        Get
            Return _oceanmasterid
        End Get
        Set(ByVal value As Integer)
            _oceanmasterid = value
        End Set
    End Property


    ''' <summary>
    ''' addoceanmaster sends only the date part of this value. EditETA and EditTrackingBL send it
    ''' with the time of day included.
    ''' </summary>
    Public Property eta() As Date
        Get
            Return _eta
        End Get
        Set(ByVal value As Date)
            _eta = value
        End Set
    End Property

    ''' <summary>
    ''' Upper-cased only when addoceanmaster sends it; the field itself keeps the caller's case.
    ''' </summary>
    Public Property voyage() As String
        Get
            Return _voyage
        End Get
        Set(ByVal value As String)
            _voyage = value

        End Set
    End Property

    Public Property noofunits() As Integer
        Get
            Return _noofunits
        End Get
        Set(ByVal value As Integer)
            _noofunits = value

        End Set
    End Property

    ''' <summary>
    ''' addoceanmaster sends this upper-cased, while the petty-cash overload sends it exactly as
    ''' stored.
    ''' </summary>
    Public Property billoflading() As String
        Get
            Return _billoflading
        End Get
        Set(ByVal value As String)
            _billoflading = value

        End Set
    End Property

    Public Property bookingnumber() As String
        Get
            Return _bookingnumber
        End Get
        Set(ByVal value As String)
            _bookingnumber = value
        End Set
    End Property

    Public Property sailingdate() As Date
        Get
            Return _sailingdate
        End Get
        Set(ByVal value As Date)
            _sailingdate = value

        End Set
    End Property

    ''' <summary>
    ''' addoceanmaster reads portid from this port. The discharge port is also read by the
    ''' petty-cash overload.
    ''' </summary>
    Public Property portofloading() As port
        Get
            Return _portofloading
        End Get
        Set(ByVal value As port)
            _portofloading = value

        End Set
    End Property

    Public Property portofdischarge() As port
        Get
            Return _portofdischarge
        End Get
        Set(ByVal value As port)
            _portofdischarge = value

        End Set
    End Property



    ''' <summary>
    ''' Its shippinglineid is read by addoceanmaster, the petty-cash overload and EditTrackingBL.
    ''' </summary>
    Public Property shippingline() As shippingline
        Get
            Return _shippingline
        End Get
        Set(ByVal value As shippingline)
            _shippingline = value

        End Set
    End Property


    Public Property destshipsagent() As shippingagent
        Get
            Return _destshipsagent
        End Get
        Set(ByVal value As shippingagent)
            _destshipsagent = value

        End Set
    End Property

    Public Property grossweight() As Decimal
        Get
            Return _grossweight
        End Get
        Set(ByVal value As Decimal)
            _grossweight = value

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

    ''' <summary>
    ''' Its shippingagentid is sent as the forwarding agent by addoceanmaster and as the origin
    ''' forwarder by the petty-cash overload.
    ''' </summary>
    Public Property forwardingagent() As shippingagent
        Get
            Return _forwardingagent
        End Get
        Set(ByVal value As shippingagent)
            _forwardingagent = value

        End Set
    End Property

    Public Property destinationagent() As shippingagent
        Get
            Return _destinationagent
        End Get
        Set(ByVal value As shippingagent)
            _destinationagent = value

        End Set
    End Property

    Public Property status() As String
        Get
            Return _status
        End Get
        Set(ByVal value As String)
            _status = value

        End Set
    End Property

    Public Property loadingterminal() As terminal
        Get
            Return _loadingterminal
        End Get
        Set(ByVal value As terminal)
            _loadingterminal = value

        End Set
    End Property

    Public Property mastervessel() As vessel
        Get
            Return _mastervessel
        End Get
        Set(ByVal value As vessel)
            _mastervessel = value

        End Set
    End Property

    ''' <summary>
    ''' Upper-cased by addoceanmaster but sent unchanged by the petty-cash overload.
    ''' </summary>
    Public Property containernumber() As String
        Get
            Return _containernumber
        End Get
        Set(ByVal value As String)
            _containernumber = value

        End Set
    End Property

    ''' <summary>
    ''' The two insert methods read user.userid from this object. EditETA and EditTrackingBL take
    ''' the user id as an argument instead.
    ''' </summary>
    Public Property user() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value

        End Set
    End Property

    Public Property stamp() As Date
        Get
            Return _stamp
        End Get
        Set(ByVal value As Date)
            _stamp = value

        End Set
    End Property

    Public Property rotationDate() As Date
        Get
            Return _rotationDate
        End Get
        Set(ByVal value As Date)
            _rotationDate = value

        End Set
    End Property


    ''' <summary>
    ''' Both insert procedures receive this unchanged.
    ''' </summary>
    Public Property direction() As String
        Get
            Return _direction
        End Get
        Set(ByVal value As String)
            _direction = value

        End Set
    End Property

    Public Property sealnumber() As String
        Get
            Return _sealnumber
        End Get
        Set(ByVal value As String)
            _sealnumber = value
        End Set

    End Property


    Public Property mycontainertype() As containertype
        Get
            Return _containertype
        End Get
        Set(ByVal value As containertype)
            _containertype = value

        End Set

    End Property

    Public Property CEPSRotation() As String
        Get
            Return _cepsRotation
        End Get
        Set(ByVal value As String)
            _cepsRotation = value
        End Set

    End Property

    ''' <summary>
    ''' Read by addoceanmaster and by EditTrackingBL, which sends its terminalid as pTerminalID.
    ''' </summary>
    Public Property dischargeterminal() As terminal
        Get
            Return _dischargeterminal
        End Get
        Set(ByVal value As terminal)
            _dischargeterminal = value

        End Set

    End Property

    Public Property portoftransit() As port
        Get
            Return _portoftransit
        End Get
        Set(ByVal value As port)
            _portoftransit = value

        End Set

    End Property

    ''' <summary>
    ''' Joins bill of lading and voyage for display. For example, "ABC123" and "V12" give "ABC123 (
    ''' V12 )".
    ''' </summary>
    Public ReadOnly Property MasterDocument() As String
        Get
            Return _billoflading & " ( " & _voyage & " )"
        End Get
    End Property

    Public Property ContainerMix() As String
        Get
            Return _ContainerMix
        End Get
        Set(ByVal value As String)
            _ContainerMix = value
        End Set
    End Property

    Public Property T20FT() As Integer
        Get
            Return _20FT
        End Get
        Set(ByVal value As Integer)
            _20FT = value
        End Set
    End Property

    Public Property F40FT() As Integer
        Get
            Return _40FT
        End Get
        Set(ByVal value As Integer)
            _40FT = value
        End Set
    End Property

    ''' <summary>
    ''' Only this property reads or writes the field. None of the write methods sends it.
    ''' </summary>
    Public Property TUEs() As Integer
        Get
            Return _TUEs
        End Get
        Set(ByVal value As Integer)
            _TUEs = value
        End Set
    End Property

    Public Property CARLCL() As Integer
        Get
            Return _CARLCL
        End Get
        Set(ByVal value As Integer)
            _CARLCL = value
        End Set
    End Property

    Public Property ExWH() As Boolean
        Get
            Return _ExWH
        End Get
        Set(ByVal value As Boolean)
            _ExWH = value
        End Set
    End Property


    Public Property ContainersDelivered() As Integer
        Get
            Return _ContainersDelivered
        End Get
        Set(ByVal value As Integer)
            _ContainersDelivered = value
        End Set
    End Property

    Public Property ContainersLeft() As Integer
        Get
            Return _ContainersLeft
        End Get
        Set(ByVal value As Integer)
            _ContainersLeft = value
        End Set
    End Property

    Public Property Airfreight() As Boolean
        Get
            Return _airfreight
        End Get
        Set(ByVal value As Boolean)
            _airfreight = value
        End Set
    End Property

    Public Property LCL() As Boolean
        Get
            Return _LCL
        End Get
        Set(ByVal value As Boolean)
            _LCL = value
        End Set
    End Property

    Public Property FCL() As Boolean
        Get
            Return _FCL
        End Get
        Set(ByVal value As Boolean)
            _FCL = value
        End Set
    End Property

    ''' <summary>
    ''' addoceanmaster reads Dept.deptid, so this must be set before inserting, even though the
    ''' constructor default is Nothing.
    ''' </summary>
    Public Property Dept() As dept
        Get
            Return _dept
        End Get
        Set(ByVal value As dept)
            _dept = value
        End Set
    End Property

    Public Property EstimateBL() As Boolean
        Get
            Return _estimateBL
        End Get
        Set(ByVal value As Boolean)
            _estimateBL = value
        End Set
    End Property

    Public Property ShipmentContainer() As shipmentcontainer
        Get
            Return _shipmentContainer
        End Get
        Set(ByVal value As shipmentcontainer)
            _shipmentContainer = value
        End Set
    End Property

    Public Property JobAttrib() As String
        Get
            Return _jobAttrib
        End Get
        Set(ByVal value As String)
            _jobAttrib = value
        End Set
    End Property

    ''' <summary>
    ''' Held on the object only; none of the write methods here sends it.
    ''' </summary>
    Public Property FreeDemurrageDays() As Integer
        Get
            Return _FreeDemurrageDays
        End Get
        Set(ByVal value As Integer)
            _FreeDemurrageDays = value
        End Set
    End Property


    ''' <summary>
    ''' Every argument is optional, so callers pass only what they have, as addoceanmaster does
    ''' positionally. Omitted dates take Date's default value, object references Nothing and strings
    ''' "". The exceptions are status, which defaults to "Expected", and free demurrage days, which
    ''' defaults to 7. pLCL and pFCL arrive as Integers and are turned into Booleans below.
    ''' </summary>
    Public Sub New(Optional ByVal poceanmasterid As Integer = 0, Optional peta As Date = Nothing,
                      Optional ByVal pvoyage As String = "",
                      Optional ByVal pnoofunits As Integer = 0,
                      Optional ByVal pbilloflading As String = "",
                      Optional ByVal pbookingnumber As String = "",
                      Optional ByVal psailingdate As Date = Nothing,
                      Optional ByVal pportofloading As port = Nothing,
                      Optional ByVal pportofdischarge As port = Nothing,
                      Optional ByVal pshippingline As shippingline = Nothing,
                      Optional ByVal pdestshipsagent As shippingagent = Nothing,
                      Optional ByVal pgrossweight As Decimal = 0,
                      Optional ByVal pvolume As Decimal = 0,
                      Optional ByVal pforwardingagent As shippingagent = Nothing,
                      Optional ByVal pdestinationagent As shippingagent = Nothing,
                      Optional ByVal pstatus As String = "Expected",
                      Optional ByVal ploadingterminal As terminal = Nothing,
                      Optional ByVal pvessel As vessel = Nothing,
                      Optional ByVal pcontainernumber As String = "",
                      Optional ByVal puser As User = Nothing,
                      Optional ByVal pstamp As Date = Nothing,
                      Optional ByVal pdirection As String = "",
                      Optional ByVal psealnumber As String = "",
                      Optional ByVal pcontainertype As containertype = Nothing,
                      Optional ByVal pCEPSRotation As String = "", 'CEPS ROTATION
                      Optional ptransitport As port = Nothing,
                      Optional pdischargeterminal As terminal = Nothing,
                      Optional ByVal protationDate As Date = Nothing,
                      Optional pJobNumber As String = "",
                      Optional pJobType As String = "",
                      Optional pBoxfileNo As String = "",
                      Optional pHouse As norrarix = Nothing,
                      Optional pDeclarationNo As String = "",
                      Optional pContainerMix As String = "",
                      Optional p20FT As Integer = 0,
                      Optional p40FT As Integer = 0,
                      Optional pCARLCL As Integer = 0,
                      Optional pExWH As Boolean = False,
                      Optional pContainersDelivered As Integer = 0,
                      Optional pContainersLeft As Integer = 0,
                      Optional pAirfreight As Boolean = False,
                      Optional pLCL As Integer = 0,
                      Optional pFCL As Integer = 0,
                      Optional pDept As dept = Nothing,
                      Optional pEstimateBL As Boolean = False,
                      Optional pShipmentContainer As shipmentcontainer = Nothing,
                      Optional pJobAtrib As String = "",
                      Optional pFreeDemurrageDays As Integer = 7)
        ' Start these flags at False. LCL, FCL and EstimateBL are then set from their parameters
        ' further down.
        _LCL = False
        _FCL = False
        _estimateBL = False
        Dept = pDept
        T20FT = p20FT
        F40FT = p40FT
        CARLCL = pCARLCL
        ExWH = pExWH
        ' Any non-zero integer counts as True. pLCL = 1 or -1 gives LCL True and 0 gives False,
        ' and FCL follows the same rule on its own.
        LCL = (pLCL <> 0)
        FCL = (pFCL <> 0)
        ContainersDelivered = pContainersDelivered
        ContainersLeft = pContainersLeft
        ' From here fields are assigned directly, which bypasses the property setters.
        _oceanmasterid = poceanmasterid
        _eta = peta
        _voyage = pvoyage
        _noofunits = pnoofunits
        _billoflading = pbilloflading
        _bookingnumber = pbookingnumber
        _sailingdate = psailingdate
        _portofloading = pportofloading
        _portofdischarge = pportofdischarge
        _shippingline = pshippingline
        _destshipsagent = pdestshipsagent
        _grossweight = pgrossweight
        _volume = pvolume
        _forwardingagent = pforwardingagent
        _destinationagent = pdestinationagent
        _status = pstatus
        _loadingterminal = ploadingterminal
        _mastervessel = pvessel
        _containernumber = pcontainernumber
        _user = puser
        _stamp = pstamp
        _direction = pdirection
        _containertype = pcontainertype
        _sealnumber = psealnumber
        _cepsRotation = pCEPSRotation
        _portoftransit = ptransitport
        _dischargeterminal = pdischargeterminal
        _rotationDate = protationDate
        ' These go through the property setters, so BoxFileNo and DeclarationNumber are
        ' upper-cased on the way in. For example, pBoxfileNo "bx-9" is stored as "BX-9".
        JobNumber = pJobNumber
        JobType = pJobType
        BoxFileNo = pBoxfileNo
        House = pHouse
        DeclarationNumber = pDeclarationNo
        ContainerMix = pContainerMix
        Airfreight = pAirfreight
        EstimateBL = pEstimateBL
        ShipmentContainer = pShipmentContainer
        JobAttrib = pJobAtrib
        FreeDemurrageDays = pFreeDemurrageDays
    End Sub

    ''' <summary>
    ''' Inserts the record through the addoceanmaster procedure and returns a new OceanMaster built
    ''' from the row it sends back. It returns Nothing if no row comes back, connect() fails or a
    ''' MySqlException occurs. This instance is not updated, so callers must take the new id from
    ''' the returned object. Every related object sent by id must be non-Nothing; otherwise the
    ''' exception propagates after Finally runs.
    ''' </summary>
    Public Function addoceanmaster() As OceanMaster
        Dim oceanmaster As OceanMaster
        Dim cmd = New MySqlCommand
        Dim myTI As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addoceanmaster"
                    ' .Date drops the time of day, so an ETA at 14:30 is sent as midnight of the
                    ' same day.
                    .Parameters.AddWithValue("peta", eta.Date)
                    ' Voyage, bill of lading, booking number, container number, seal number and
                    ' CEPS rotation are upper-cased before sending. Status, direction and job type
                    ' go in their stored case.
                    .Parameters.AddWithValue("pvoyage", voyage.ToUpper)
                    .Parameters.AddWithValue("pnoofunits", noofunits)
                    .Parameters.AddWithValue("pbilloflading", billoflading.ToUpper)
                    .Parameters.AddWithValue("pbookingnumber", bookingnumber.ToUpper)
                    .Parameters.AddWithValue("psailingdate", sailingdate)
                    .Parameters.AddWithValue("pportofloadingid", portofloading.portid)
                    .Parameters.AddWithValue("pportofdischargeid", portofdischarge.portid)
                    .Parameters.AddWithValue("pshippinglineid", shippingline.shippinglineid)
                    .Parameters.AddWithValue("pdestshipsagentid", destshipsagent.shippingagentid)
                    .Parameters.AddWithValue("pgrossweight", grossweight)
                    .Parameters.AddWithValue("pvolume", volume)
                    .Parameters.AddWithValue("pforwardingagentid", forwardingagent.shippingagentid)
                    .Parameters.AddWithValue("pdestinationagentid", destinationagent.shippingagentid)
                    .Parameters.AddWithValue("pstamp", stamp)
                    .Parameters.AddWithValue("pstatus", status)
                    .Parameters.AddWithValue("ploadingterminalid", loadingterminal.terminalid)
                    .Parameters.AddWithValue("pvesselid", mastervessel.vesselid)
                    .Parameters.AddWithValue("pcontainernumber", containernumber.ToUpper)
                    .Parameters.AddWithValue("pdirection", direction)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("psealnumber", sealnumber.ToUpper)
                    .Parameters.AddWithValue("pcontainertypeid", mycontainertype.containertypeid)
                    .Parameters.AddWithValue("pcepsRotation", CEPSRotation.ToUpper)
                    .Parameters.AddWithValue("ptransitport", portoftransit.portid)
                    .Parameters.AddWithValue("pdischargeterminal", dischargeterminal.terminalid)
                    .Parameters.AddWithValue("protationDate", rotationDate)
                    .Parameters.AddWithValue("pJobType", JobType)
                    ' These two are already upper-case, because their getters apply ToUpper.
                    .Parameters.AddWithValue("pBoxFileNo", BoxFileNo)
                    .Parameters.AddWithValue("pDeclarationNo", DeclarationNumber)
                    .Parameters.AddWithValue("pContainerMix", ContainerMix)
                    .Parameters.AddWithValue("pAirFreight", Airfreight)
                    ' Both flags are sent as they stand; no check is made on their combination
                    ' before the call.
                    .Parameters.AddWithValue("pFCL", FCL)
                    .Parameters.AddWithValue("pLCL", LCL)
                    .Parameters.AddWithValue("pCARLCL", CARLCL)
                    .Parameters.AddWithValue("p20FT", T20FT)
                    .Parameters.AddWithValue("p40FT", F40FT)
                    .Parameters.AddWithValue("pDeptID", Dept.deptid)
                    .Parameters.AddWithValue("pEstimateBL", EstimateBL)



                    ' SingleRow limits the reader to at most one row. The loop below therefore
                    ' runs at most once, and oceanmaster stays Nothing when no row is returned.
                    Dim rd As MySqlDataReader = .ExecuteReader(CommandBehavior.SingleRow)
                    oceanmaster = Nothing
                    While rd.Read
                        ' Only id, ETA, voyage, bill of lading and job number come from the row,
                        ' and every skipped argument takes its constructor default. The returned
                        ' object therefore has status "Expected", 7 free demurrage days and
                        ' Nothing for every related object.
                        oceanmaster = New OceanMaster(rd("oceanmasterid"), rd("ETA"), rd("Voyage"), , rd("BillOfLading"), , , , , , , , , , , , , , , , , , , , , , , , rd("JobNumber"))
                    End While
                    ' The connection is closed here, before Return. The Finally block below then
                    ' finds it already closed.
                    .Connection.Close()
                    Return oceanmaster

                End With
            End If
        Catch ex As MySqlException
            ' Error 1062 is MySQL's duplicate-key error, but it is handled exactly like every
            ' other MySQL error: the message is shown and Nothing is returned.
            Select Case ex.Number
                Case 1062
                    MsgBox(ex.Message)
                    Return Nothing
                Case Else
                    MsgBox(ex.Message)
                    Return Nothing

            End Select
        Finally
            ' Finally runs on every path, including the Returns above. Once connect() has
            ' succeeded and the connection was assigned, it is closed and the command disposed
            ' whether the call succeeded, failed or threw.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returns False, because every other path inside the Try
        ' either returns or throws.
        Return Nothing
    End Function

    ''' <summary>
    ''' Inserts a reduced record through addoceanmasterPettyCash. The consignee id and notify text
    ''' come from the arguments; the forwarding agent, shipping line, discharge port, container,
    ''' direction and user come from this object. Returns True once the procedure runs without
    ''' error. No row is read back, so the caller never learns the new id.
    ''' </summary>
    Public Function addoceanmaster(ByVal clid As Integer,
                                   ByVal notify As String) As Boolean
        'THIS IS FOR PETTYCASH
        Dim cmd = New MySqlCommand
        Dim myTI As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addoceanmasterPettyCash"
                    .Parameters.AddWithValue("poriginForwarder", forwardingagent.shippingagentid)
                    ' Unlike the main insert, bill of lading and container number are sent without
                    ' upper-casing.
                    .Parameters.AddWithValue("pbilloflading", billoflading)
                    .Parameters.AddWithValue("pnotify", notify)
                    .Parameters.AddWithValue("pconsignee", clid)
                    .Parameters.AddWithValue("pshippinglineid", shippingline.shippinglineid)
                    .Parameters.AddWithValue("pportofdischargeid", portofdischarge.portid)
                    .Parameters.AddWithValue("pcontainernumber", containernumber)
                    .Parameters.AddWithValue("pdirection", direction)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As MySqlException
            Select Case ex.Number
                Case 1062
                    MsgBox(ex.Message)
                    Return False
                Case Else
                    MsgBox(ex.Message)
                    Return False

            End Select
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returns False.
        Return False
    End Function

    ''' <summary>
    ''' Sends ContainersDelivered and oceanmasterid to the UpdateContainersLeft procedure and
    ''' returns True when it runs. The ContainersLeft property on this object is not refreshed, so
    ''' the record must be re-read to see the stored value.
    ''' </summary>
    Public Function UpdateContainersLeft() As Boolean
        Dim cmd = New MySqlCommand
        Dim myTI As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "UpdateContainersLeft"
                    .Parameters.AddWithValue("pContainersDelivered", ContainersDelivered)
                    .Parameters.AddWithValue("pOceanmasterID", oceanmasterid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As MySqlException
            Select Case ex.Number
                Case 1062
                    MsgBox(ex.Message)
                    Return False
                Case Else
                    MsgBox(ex.Message)
                    Return False

            End Select
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Writes the current eta, time included, for the row given by oceanmasterid. The user id comes
    ''' from the argument, and when it is omitted the procedure receives 0.
    ''' </summary>
    Public Function EditETA(Optional usID As Integer = 0) As Boolean
        Dim cmd = New MySqlCommand
        Dim myTI As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editETA"
                    .Parameters.AddWithValue("pOceanmasterID", oceanmasterid)
                    .Parameters.AddWithValue("pETA", eta)
                    .Parameters.AddWithValue("pUserID", usID)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As MySqlException
            Select Case ex.Number
                Case 1062
                    MsgBox(ex.Message)
                    Return False
                Case Else
                    MsgBox(ex.Message)
                    Return False

            End Select
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Sends stamp as the received date for oceanmasterid. Set stamp first, because a
    ''' constructor-built object holds Date's default value there.
    ''' </summary>
    Public Function EditDateReceived() As Boolean
        Dim cmd = New MySqlCommand
        Dim myTI As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editDateReceived"
                    .Parameters.AddWithValue("pOceanmasterID", oceanmasterid)
                    .Parameters.AddWithValue("pDate", stamp)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As MySqlException
            Select Case ex.Number
                Case 1062
                    MsgBox(ex.Message)
                    Return False
                Case Else
                    MsgBox(ex.Message)
                    Return False

            End Select
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Updates tracking details for oceanmasterid and the house record ohID. Terminal, ETA,
    ''' shipping line and vessel come from this object; remarks, user, status flag, status and duty
    ''' date come from the arguments. The status argument shadows the status property, so pStatus
    ''' receives the argument, not this object's status.
    ''' </summary>
    Public Function EditTrackingBL(ByVal ohID As Integer, ByVal vUsID As Integer, ByVal rmks As String, ByVal updpStatus As Boolean,
        ByVal status As String, ByVal DateSentForDuty As Date) As Boolean
        Dim cmd = New MySqlCommand
        Dim myTI As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editTrackingBL"
                    .Parameters.AddWithValue("pOceanmasterID", oceanmasterid)
                    .Parameters.AddWithValue("pNorrarixID", ohID)
                    .Parameters.AddWithValue("pTerminalID", dischargeterminal.terminalid)
                    .Parameters.AddWithValue("pETA", eta)
                    .Parameters.AddWithValue("pShippingLineID", shippingline.shippinglineid)
                    .Parameters.AddWithValue("pVesselID", mastervessel.vesselid)
                    ' Remarks are upper-cased before sending, so rmks must not be Nothing.
                    .Parameters.AddWithValue("pRemarks", rmks.ToUpper)
                    .Parameters.AddWithValue("pUserID", vUsID)
                    ' updpStatus and status are passed through unchanged as two separate
                    ' parameters.
                    .Parameters.AddWithValue("pUpdateStatus", updpStatus)
                    .Parameters.AddWithValue("pStatus", status)
                    .Parameters.AddWithValue("pDateSentForDuty", DateSentForDuty)
                    ' This inner Try catches any exception from running the procedure and returns
                    ' False without a message. MySQL errors raised during execution therefore
                    ' never reach the outer MsgBox handler, which only sees MySqlExceptions raised
                    ' before execution.
                    Try
                        .ExecuteNonQuery()
                        Return True
                    Catch ex As Exception
                        Return False
                    End Try

                End With
            End If
        Catch ex As MySqlException
            Select Case ex.Number
                Case 1062
                    MsgBox(ex.Message)
                    Return False
                Case Else
                    MsgBox(ex.Message)
                    Return False

            End Select
        Finally
            ' This still closes the connection after the inner Catch has returned False.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function


End Class
