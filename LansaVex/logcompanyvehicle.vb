' Holds one company vehicle's details and runs the database calls for it and for related lookup
' data: vehicle details, car numbers, destinations, status and make lists, and driver records.
' Write methods read the object's current property values as command parameters, so a caller fills
' the needed properties first and then calls an add, edit, move or delete method. List methods
' turn each row into a new instance through the all-optional constructor, naming only the columns
' that query supplies. Instances from different lists therefore carry different subsets of fields,
' and the rest keep constructor defaults. Uppercasing getters and setters make registration, make,
' chassis, engine and similar text reach the database in capitals, whichever path set it.
Imports MySql.Data.MySqlClient
''' <summary>
''' Serializable record of one company vehicle that also carries its own database calls. Each call
''' opens the shared _cn through connect() and closes it in Finally. Errors are reported in a
''' message box or swallowed instead of thrown, so callers only see False, 0 or Nothing.
''' </summary>
<Serializable()> Public Class logcompanyvehicle
    ''' <summary>
    ''' Row key read by editVehicle, ChangeVehiclePosition, deleteVehicle, deletecompanycar,
    ''' EditCompanyCar and selectvehicleStatusByVehicleID. A new object holds 0 here unless
    ''' pvehicleid is passed and the constructor reaches its assignment.
    ''' </summary>
    Private _vehicleid As Integer
    ''' <summary>
    ''' Holds the registration. List methods also store car numbers here from carnumber and
    ''' vehiclenumber columns. addcarnumber, addpettycashdriver and EditCompanyCar send it as the
    ''' car number or name.
    ''' </summary>
    Private _vehiclereg As String
    Private _vehiclemake As String
    ''' <summary>
    ''' Kept exactly as given and never uppercased. It is sent by addVehicle, addCompanyVehicle and
    ''' editVehicle.
    ''' </summary>
    Private _InsuranceType As String
    Private _chasis As String
    ''' <summary>
    ''' Status text filled by most list methods. The objects returned by selectvehicleStatus carry
    ''' nothing but this field.
    ''' </summary>
    Private _vehiclestatus As String
    ''' <summary>
    ''' Exposed as statusdate. Only selectList fills it from a row; every other list method leaves
    ''' Date.MinValue, and no write method sends it.
    ''' </summary>
    Private _date As Date
    Private _RoadWorthinessNo As String
    Private _InsuranceNo As String
    ''' <summary>
    ''' Its employeeid is read by addCompanyVehicle, editVehicle, addcarnumber and
    ''' SelectEmployeeVehicle, so it must be set before any of them runs.
    ''' </summary>
    Private _employeeUser As employee
    Private _Colour As String
    Private _CountryOfOrigin As String
    Private _YearOfManuf As Integer
    Private _VehicleType As String
    Private _VehLength As Decimal
    Private _VehWidth As Decimal
    Private _VehHeight As Decimal
    Private _NoOfAxis As Short
    Private _NoOfWheels As Short
    Private _FrontTyreSize As Decimal
    Private _MiddleTyreSize As Decimal
    Private _RearTyreSize As Decimal
    Private _PermAxleLoadFront As Decimal
    Private _PermAxleLoadMiddle As Decimal
    Private _PermAxleLoadRear As Decimal
    Private _WeightNVW As Decimal
    Private _WeightGVW As Decimal
    Private _PermanentCapacityLoad As Decimal
    Private _NoOfPersons As Short
    Private _EngineMake As String
    Private _EngineNo As String
    Private _EngineNoOfClys As Short
    ''' <summary>
    ''' HP text is kept as given, unlike EngineMake and EngineNo, whose properties uppercase.
    ''' </summary>
    Private _HP As String
    Private _FUEL As String
    ''' <summary>
    ''' Stored without uppercasing, so this text reaches addCompanyVehicle and editVehicle exactly
    ''' as set.
    ''' </summary>
    Private _vehicleUse As String
    Private _VehicleCompanyNo As String
    ''' <summary>
    ''' Destination written by ChangeVehiclePosition. selectvehicleInfo fills it from
    ''' destinationName, and SelectAllCompanyVehicleAndAssign fills it from logLocationName.
    ''' </summary>
    Private _VehicleLocation As destination
    ''' <summary>
    ''' Sent as pinternalVehicle or pCompanycar. The car-number list methods fill it from a
    ''' Companycar column.
    ''' </summary>
    Private _internalVehicle As Boolean
    ''' <summary>
    ''' Only its userid is read, by addCompanyVehicle and editVehicle.
    ''' </summary>
    Private _User As User
    Private _vehicleRate As Decimal
    Private _vehicleRateExternal As Decimal
    ''' <summary>
    ''' Sent as pDescription by addcarnumber and EditCompanyCar, and filled from vehicledescription
    ''' columns by the car-number lists.
    ''' </summary>
    Private _description As String
    ''' <summary>
    ''' A second destination, separate from _VehicleLocation, exposed as Location. It is filled only
    ''' by selectDestination and selectpackageDestination, and ChangeVehiclePosition never reads it.
    ''' </summary>
    Private _carLocation As destination
    ''' <summary>
    ''' Filled by selectBLInsideTruck from the NoOfTrips column; everywhere else it comes from the
    ''' pTrip default.
    ''' </summary>
    Private _trip As Short
    ''' <summary>
    ''' The backing field is Short while the property is Integer. Assigned values must stay within
    ''' -32768 to 32767, or the narrowing raises OverflowException. Trip defaults to 1 in the
    ''' constructor.
    ''' </summary>
    Public Property Trip As Integer
        Get
            Return _trip
        End Get
        Set(value As Integer)
            _trip = value
        End Set
    End Property

    Public Property description As String
        Get
            Return _description
        End Get
        Set(value As String)
            _description = value
        End Set
    End Property

    Public Property Location As destination
        Get
            Return _carLocation
        End Get
        Set(value As destination)
            _carLocation = value
        End Set
    End Property

    Public Property InsuranceNo As String
        Get
            Return _InsuranceNo
        End Get
        Set(value As String)
            _InsuranceNo = value
        End Set
    End Property


    ''' <summary>
    ''' Stored and returned uppercased. Setting Nothing throws NullReferenceException, and so does
    ''' reading it if the constructor stopped before assigning it, because the field then stays
    ''' Nothing. The same holds for every property here that calls ToUpper.
    ''' </summary>
    Public Property Colour As String
        Get
            Return _Colour.ToUpper
        End Get
        Set(value As String)
            _Colour = value.ToUpper
        End Set
    End Property

    Public Property CountryOfOrigin As String
        Get
            Return _CountryOfOrigin.ToUpper
        End Get
        Set(value As String)
            _CountryOfOrigin = value.ToUpper
        End Set
    End Property

    Public Property EngineMake As String
        Get
            Return _EngineMake.ToUpper
        End Get
        Set(value As String)
            _EngineMake = value.ToUpper
        End Set
    End Property

    Public Property EngineNo As String
        Get
            Return _EngineNo.ToUpper
        End Get
        Set(value As String)
            _EngineNo = value.ToUpper
        End Set
    End Property

    Public Property EngineNoOfClys As Short
        Get
            Return _EngineNoOfClys
        End Get
        Set(value As Short)
            _EngineNoOfClys = value
        End Set
    End Property

    Public Property FrontTyreSize As Decimal
        Get
            Return _FrontTyreSize
        End Get
        Set(value As Decimal)
            _FrontTyreSize = value
        End Set
    End Property

    Public Property FUEL As String
        Get
            Return _FUEL.ToUpper
        End Get
        Set(value As String)
            _FUEL = value.ToUpper
        End Set
    End Property

    Public Property HP As String
        Get
            Return _HP
        End Get
        Set(value As String)
            _HP = value
        End Set
    End Property

    Public Property MiddleTyreSize As Decimal
        Get
            Return _MiddleTyreSize
        End Get
        Set(value As Decimal)
            _MiddleTyreSize = value
        End Set
    End Property

    Public Property NoOfAxis As Short
        Get
            Return _NoOfAxis
        End Get
        Set(value As Short)
            _NoOfAxis = value
        End Set
    End Property

    Public Property NoOfPersons As Short
        Get
            Return _NoOfPersons
        End Get
        Set(value As Short)
            _NoOfPersons = value
        End Set
    End Property

    Public Property NoOfWheels As Short
        Get
            Return _NoOfWheels
        End Get
        Set(value As Short)
            _NoOfWheels = value
        End Set
    End Property

    Public Property InternalVehicle As Boolean
        Get
            Return _internalVehicle
        End Get
        Set(value As Boolean)
            _internalVehicle = value
        End Set
    End Property

    Public Property employeeUser As employee
        Get
            Return _employeeUser
        End Get
        Set(value As employee)
            _employeeUser = value
        End Set
    End Property

    Public Property PermanentCapacityLoad As Decimal
        Get
            Return _PermanentCapacityLoad
        End Get
        Set(value As Decimal)
            _PermanentCapacityLoad = value
        End Set
    End Property


    Public Property PermAxleLoadFront As Decimal
        Get
            Return _PermAxleLoadFront
        End Get
        Set(value As Decimal)
            _PermAxleLoadFront = value
        End Set
    End Property


    Public Property PermAxleLoadMiddle As Decimal
        Get
            Return _PermAxleLoadMiddle
        End Get
        Set(value As Decimal)
            _PermAxleLoadMiddle = value
        End Set
    End Property


    Public Property PermAxleLoadRear As Decimal
        Get
            Return _PermAxleLoadRear
        End Get
        Set(value As Decimal)
            _PermAxleLoadRear = value
        End Set
    End Property


    Public Property RearTyreSize As Decimal
        Get
            Return _RearTyreSize
        End Get
        Set(value As Decimal)
            _RearTyreSize = value
        End Set
    End Property


    Public Property VehHeight As Decimal
        Get
            Return _VehHeight
        End Get
        Set(value As Decimal)
            _VehHeight = value
        End Set
    End Property

    Public Property VehicleCompanyNo As String
        Get
            Return _VehicleCompanyNo.ToUpper
        End Get
        Set(value As String)
            _VehicleCompanyNo = value.ToUpper
        End Set
    End Property

    Public Property VehicleLocation As destination
        Get
            Return _VehicleLocation
        End Get
        Set(value As destination)
            _VehicleLocation = value
        End Set
    End Property

    Public Property VehicleType As String
        Get
            Return _VehicleType.ToUpper
        End Get
        Set(value As String)
            _VehicleType = value.ToUpper
        End Set
    End Property

    Public Property VehicleUse As String
        Get
            Return _vehicleUse
        End Get
        Set(value As String)
            _vehicleUse = value
        End Set
    End Property

    Public Property VehLength As Decimal
        Get
            Return _VehLength
        End Get
        Set(value As Decimal)
            _VehLength = value
        End Set
    End Property

    Public Property VehWidth As Decimal
        Get
            Return _VehWidth
        End Get
        Set(value As Decimal)
            _VehWidth = value
        End Set
    End Property


    Public Property WeightGVW As Decimal
        Get
            Return _WeightGVW
        End Get
        Set(value As Decimal)
            _WeightGVW = value
        End Set
    End Property


    Public Property WeightNVW As Decimal
        Get
            Return _WeightNVW
        End Get
        Set(value As Decimal)
            _WeightNVW = value
        End Set
    End Property


    Public Property YearOfManuf As Integer
        Get
            Return _YearOfManuf
        End Get
        Set(value As Integer)
            _YearOfManuf = value
        End Set
    End Property

    Public Property vehicleid() As Integer
        Get
            Return _vehicleid
        End Get
        Set(value As Integer)
            _vehicleid = value
        End Set
    End Property

    Public Property InsuranceType() As String
        Get
            Return _InsuranceType
        End Get
        Set(value As String)
            _InsuranceType = value
        End Set
    End Property

    Public Property RoadWorthinessNo As String
        Get
            Return _RoadWorthinessNo.ToUpper
        End Get
        Set(value As String)
            _RoadWorthinessNo = value.ToUpper
        End Set
    End Property
    Public Property VehicleReg() As String
        Get
            ' Every read uppercases, so callers that apply ToUpper again, such as editVehicle and
            ' addcarnumber, get the same text back.
            Return _vehiclereg.ToUpper
        End Get
        Set(value As String)
            _vehiclereg = value.ToUpper
        End Set
    End Property

    Public Property VehicleMake() As String
        Get
            Return _vehiclemake.ToUpper
        End Get
        Set(value As String)
            _vehiclemake = value.ToUpper
        End Set
    End Property

    ''' <summary>
    ''' Not uppercased by the property, unlike registration, make and chassis.
    ''' </summary>
    Public Property VehicleStatus() As String
        Get
            Return _vehiclestatus
        End Get
        Set(value As String)
            _vehiclestatus = value
        End Set
    End Property

    Public Property statusdate() As Date
        Get
            Return _date
        End Get
        Set(value As Date)
            _date = value
        End Set
    End Property

    Public Property Chasis() As String
        Get
            Return _chasis.ToUpper
        End Get
        Set(value As String)
            _chasis = value.ToUpper
        End Set
    End Property

    ''' <summary>
    ''' Example: registration "AB 12" and make "TOYOTA" give "AB 12 | TOYOTA". Throws if either
    ''' field is Nothing.
    ''' </summary>
    Public ReadOnly Property VehicleMakeName() As String
        Get
            Return VehicleReg & " | " & VehicleMake
        End Get
    End Property

    ''' <summary>
    ''' Example: registration "AB 12", company number "C7" and roadworthiness number "RW9" give "AB
    ''' 12 | C7 RW9".
    ''' </summary>
    Public ReadOnly Property vehicleInfo() As String
        Get
            Return VehicleReg & " | " & VehicleCompanyNo & " " & RoadWorthinessNo
        End Get
    End Property

    Public Property User As User
        Get
            Return _User
        End Get
        Set(value As User)
            _User = value
        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional so list queries can fill only the columns they read. Omitted
    ''' numeric arguments become 0 and an omitted pdate becomes Date.MinValue. pInsuranceType alone
    ''' defaults to Nothing rather than "".
    ''' </summary>
    Sub New(Optional ByVal pvehicleid As Integer = 0, Optional ByVal pvehiclereg As String = "", Optional ByVal pInsuranceType As String = Nothing, Optional pchasis As String = "", Optional pvehiclestatus As String = "", Optional ByVal pdate As Date = Nothing, Optional ByVal pvehiclemake As String = "", Optional C_InsuranceNo As String = "",
                   Optional ByVal pVehicleCompanyNo As String = "", Optional ByVal pRoadWorthinessNo As String = "",
                   Optional ByVal pemployeeUser As employee = Nothing, Optional ByVal pColour As String = "", Optional ByVal pCountryOfOrigin As String = "",
                   Optional ByVal pYearofManuf As Integer = Nothing, Optional ByVal pVehicleType As String = "", Optional ByVal pVehLength As Decimal = Nothing,
                   Optional ByVal pVehWidth As Decimal = Nothing, Optional ByVal pVehHeight As Decimal = Nothing, Optional ByVal pNoOfAxis As Short = Nothing,
                   Optional ByVal pNoOfWheels As Short = Nothing, Optional ByVal pFrontTyreSize As Decimal = Nothing, Optional ByVal pMiddleTyreSize As Decimal = Nothing,
                   Optional ByVal pRearTyreSize As Decimal = Nothing, Optional ByVal pPermAxleLoadFront As Decimal = Nothing, Optional ByVal pPermAxleLoadMiddle As Decimal = Nothing,
                   Optional ByVal pPermAxleLoadRear As Decimal = Nothing, Optional ByVal pWeightNVW As Decimal = Nothing, Optional ByVal pWeightGVW As Decimal = Nothing,
                   Optional ByVal pPermanentCapacityLoad As Decimal = Nothing, Optional ByVal pNoOfPersons As Short = Nothing, Optional ByVal pEngineMake As String = "",
                   Optional ByVal pEngineNo As String = "", Optional ByVal pEngineNoOfClys As Decimal = Nothing, Optional ByVal pHP As String = "",
                   Optional ByVal pFuel As String = "", Optional ByVal pVehicleUse As String = "", Optional ByVal pVehLocation As destination = Nothing,
                   Optional ByVal pInternalVehicle As Boolean = False, Optional pUser As User = Nothing, Optional pTrip As Short = 1,
                   Optional ByVal pdescription As String = "", Optional ByVal pLocation As destination = Nothing)
        ' Any exception in this block ends it silently, and every field assigned after the failing
        ' line keeps its default. The order of these assignments therefore decides which values
        ' survive. For example, a Nothing pEngineMake throws in its setter, so EngineNo,
        ' VehicleReg and every later field are never set.
        Try
            ' These opening Decimal and Short assignments store values without conversion or
            ' uppercasing. They therefore keep their values even when a later string setter throws
            ' and ends the block.
            Me.WeightNVW = pWeightNVW
            Me.WeightGVW = pWeightGVW
            Me.PermanentCapacityLoad = pPermanentCapacityLoad
            Me.NoOfPersons = pNoOfPersons
            Me.EngineMake = pEngineMake
            Me.EngineNo = pEngineNo
            ' pEngineNoOfClys is Decimal but the property is Short. The value is rounded on
            ' conversion with banker's rounding (4.5 gives 4, 5.5 gives 6), and values beyond
            ' 32767 raise OverflowException, which the Catch swallows.
            Me.EngineNoOfClys = pEngineNoOfClys
            ' HP stores without uppercasing, so even a Nothing pHP cannot end the block here.
            Me.HP = pHP
            Me.FUEL = pFuel
            Me.VehicleUse = pVehicleUse
            ' This is an uppercasing setter. A Nothing pVehicleCompanyNo ends the block here,
            ' leaving vehicleid, registration and every later field at their defaults.
            Me.VehicleCompanyNo = pVehicleCompanyNo
            ' Eleven assignments run before this one. An object whose constructor failed among
            ' them reports vehicleid 0 even though the caller passed a real id, and edit or delete
            ' calls would then send 0.
            Me.vehicleid = pvehicleid
            Me.VehicleReg = pvehiclereg
            ' InsuranceType stores without uppercasing, so its Nothing default passes through
            ' without ending the block.
            Me.InsuranceType = pInsuranceType
            Me.VehicleStatus = pvehiclestatus
            Me.statusdate = pdate
            ' Assigns the field directly, so the chassis is stored as given. The Chasis getter
            ' uppercases on every read, so callers and the database calls still receive uppercase.
            Me._chasis = pchasis
            Me.VehicleMake = pvehiclemake
            ' InsuranceNo also stores as given, so the insurance number is never uppercased by
            ' this class.
            Me.InsuranceNo = C_InsuranceNo
            Me.RoadWorthinessNo = pRoadWorthinessNo
            ' employeeUser accepts Nothing here. The failure only appears later, when a write
            ' method or SelectEmployeeVehicle reads employeeid.
            Me.employeeUser = pemployeeUser
            Me.Colour = pColour
            Me.CountryOfOrigin = pCountryOfOrigin
            ' An omitted year arrives as 0, and addCompanyVehicle or editVehicle sends that 0 as
            ' pYearOfManuf unless YearOfManuf is set afterwards.
            Me.YearOfManuf = pYearofManuf
            Me.VehicleType = pVehicleType
            Me.VehLength = pVehLength
            Me.VehWidth = pVehWidth
            Me.VehHeight = pVehHeight
            ' NoOfAxis and NoOfWheels take Short values. List rows therefore convert these columns
            ' to Short at the constructor call, where a value above 32767 throws before this block
            ' even starts.
            Me.NoOfAxis = pNoOfAxis
            Me.NoOfWheels = pNoOfWheels
            Me.FrontTyreSize = pFrontTyreSize
            Me.MiddleTyreSize = pMiddleTyreSize
            Me.RearTyreSize = pRearTyreSize
            Me.PermAxleLoadFront = pPermAxleLoadFront
            Me.PermAxleLoadMiddle = pPermAxleLoadMiddle
            Me.PermAxleLoadRear = pPermAxleLoadRear
            ' pVehLocation fills VehicleLocation, the destination that ChangeVehiclePosition
            ' writes. pLocation, assigned further down, fills the separate Location.
            Me.VehicleLocation = pVehLocation
            Me.InternalVehicle = pInternalVehicle
            ' User accepts Nothing. addCompanyVehicle and editVehicle then fail when they read
            ' User.userid.
            Me.User = pUser
            Me.description = pdescription
            Me.Location = pLocation
            ' Trip is assigned last. If any earlier line throws, _trip keeps the field default 0
            ' instead of the parameter default 1.
            Me.Trip = pTrip
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Sends only registration, insurance type, make, chassis and insurance number. When connect()
    ''' fails the function ends without a Return and yields False.
    ''' </summary>
    Function addVehicle() As Boolean
        ' Created before Try so that the Finally block can close and dispose it on every path,
        ' including a failed connect.
        Dim tocmd As New MySqlCommand
        Try
            ' connect() prepares the shared _cn, and the command is bound to it only after
            ' connect() returns True.
            If connect() Then
                With tocmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addvehicles"
                    ' Registration, make and chassis pass through uppercasing getters and arrive
                    ' in capitals. Insurance type and number arrive exactly as held.
                    .Parameters.AddWithValue("pvehiclereg", VehicleReg)
                    .Parameters.AddWithValue("pInsuranceType", InsuranceType)
                    .Parameters.AddWithValue("pvehiclemake", VehicleMake)
                    .Parameters.AddWithValue("pchasis", Chasis)
                    .Parameters.AddWithValue("pInsuranceNo", InsuranceNo)
                    .ExecuteNonQuery()
                    ' Returning inside Try still runs Finally, so the connection is closed before
                    ' the caller sees True.
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "addvehicles")
            Return False
        Finally
            ' Connection is still Nothing when connect() returned False, because it is assigned
            ' only inside the If. This check keeps Close off a Nothing reference.
            If tocmd.Connection IsNot Nothing Then tocmd.Connection.Close()
            tocmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' employeeUser and User must be set, since their ids are read here. A Nothing in either raises
    ''' NullReferenceException, which is reported and turns into False. Parameter names must match
    ''' those declared by addCompanyvehicles.
    ''' </summary>
    Function addCompanyVehicle() As Boolean
        Dim tocmd As New MySqlCommand
        Try
            If connect() Then
                With tocmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addCompanyvehicles"
                    ' Each value is read from its property at this point, so the object must be
                    ' filled before the call. Omitted numbers go as 0, and string getters throw if
                    ' the constructor stopped before setting their field.
                    .Parameters.AddWithValue("pvehiclereg", VehicleReg)
                    .Parameters.AddWithValue("pInsuranceType", InsuranceType)
                    .Parameters.AddWithValue("pvehiclemake", VehicleMake)
                    .Parameters.AddWithValue("pchasis", Chasis)
                    .Parameters.AddWithValue("pInsuranceNo", InsuranceNo)
                    ' Tyre sizes, dimensions and axle loads are Decimal properties and are sent as
                    ' set, or as 0 when the constructor was not given them.
                    .Parameters.AddWithValue("pRearTyreSize", RearTyreSize)
                    .Parameters.AddWithValue("pMiddleTyreSize", MiddleTyreSize)
                    .Parameters.AddWithValue("pFrontTyreSize", FrontTyreSize)
                    .Parameters.AddWithValue("pNoOfWheels", NoOfWheels)
                    .Parameters.AddWithValue("pNoOfAxis", NoOfAxis)
                    .Parameters.AddWithValue("pVehHeight", VehHeight)
                    .Parameters.AddWithValue("pVehWidth", VehWidth)
                    .Parameters.AddWithValue("pVehLength", VehLength)
                    .Parameters.AddWithValue("pVehicleType", VehicleType)
                    .Parameters.AddWithValue("pYearOfManuf", YearOfManuf)
                    .Parameters.AddWithValue("pCountryOfOrigin", CountryOfOrigin)
                    .Parameters.AddWithValue("pColour", Colour)
                    ' The same employee id is sent twice, as pemployeeUserId and as pEmployeeID.
                    .Parameters.AddWithValue("pemployeeUserId", employeeUser.employeeid)
                    .Parameters.AddWithValue("pRoadWorthinessNo", RoadWorthinessNo)
                    .Parameters.AddWithValue("pVehicleCompanyNo", VehicleCompanyNo)
                    .Parameters.AddWithValue("pWeightNVW", WeightNVW)
                    .Parameters.AddWithValue("pPermAxleLoadRear", PermAxleLoadRear)
                    .Parameters.AddWithValue("pPermAxleLoadMiddle", PermAxleLoadMiddle)
                    .Parameters.AddWithValue("pPermAxleLoadFront", PermAxleLoadFront)
                    .Parameters.AddWithValue("pWeightGVW", WeightGVW)
                    .Parameters.AddWithValue("pPermanentCapacityLoad", PermanentCapacityLoad)
                    .Parameters.AddWithValue("pNoOfPersons", NoOfPersons)
                    ' EngineMake, EngineNo and FUEL are sent uppercased by their getters, while HP
                    ' goes as held.
                    .Parameters.AddWithValue("pEngineMake", EngineMake)
                    .Parameters.AddWithValue("pEngineNo", EngineNo)
                    ' Sends the Short held by the property, which was already rounded from the
                    ' Decimal constructor argument.
                    .Parameters.AddWithValue("pEngineNoOfClys", EngineNoOfClys)
                    .Parameters.AddWithValue("pHP", HP)
                    .Parameters.AddWithValue("pFUEL", FUEL)
                    .Parameters.AddWithValue("pvehicleUse", VehicleUse)
                    .Parameters.AddWithValue("pinternalVehicle", InternalVehicle)
                    .Parameters.AddWithValue("pVehicleStatus", VehicleStatus)
                    ' A Nothing User throws here, after every earlier parameter was built but
                    ' before ExecuteNonQuery. Nothing is written, and the call returns False after
                    ' the message.
                    .Parameters.AddWithValue("pUserID", User.userid)
                    .Parameters.AddWithValue("pEmployeeID", employeeUser.employeeid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Adding employee vehicles")
            Return False
        Finally
            If tocmd.Connection IsNot Nothing Then tocmd.Connection.Close()
            tocmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Returns one object per vehicle row. The casts from dr.Item happen at the call, so a NULL in
    ''' any column read here throws for that row. The whole call then returns Nothing after a
    ''' message, never a partial list. A failed connect also gives Nothing.
    ''' </summary>
    Function selectvehicle() As ArrayList
        Dim tocmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With tocmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectAllCompanyVehicle"
                    ' The reader runs on _cn and occupies it until dr.Close or the Close in
                    ' Finally.
                    dr = .ExecuteReader()
                    ' k collects one logcompanyvehicle per row and is returned only after the last
                    ' row converts.
                    Dim k As New ArrayList
                    While dr.Read
                        ' Only the columns named here come from the row. statusdate is left as
                        ' Date.MinValue, and the remaining employee and User arguments are the
                        ' same literals for every row.
                        k.Add(New logcompanyvehicle(dr.Item("vehicleid"), CType(dr.Item("vehiclereg"), Char()),
                                  dr.Item("InsuranceType"),
                                  dr.Item("chasis"), dr.Item("VehicleStatus"), Nothing,
                                  dr.Item("vehiclemake"), dr.Item("InsuranceNo"), dr.Item("VehicleCompanyNo"), dr.Item("RoadWorthinessCertNo"),
                                  New employee(dr.Item("employeeUserID"), dr.Item("employeeName"), "", "", "", "", "", New dept(0, dr.Item("DeptName"), Nothing), Nothing, "",
                                               dr.Item("EmployeeLastName"), dr.Item("employeeMiddleName"), "", "", "", "", "", "", Nothing, Nothing,
                                               Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing,
                                               Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), dr.Item("Colour"),
                                  dr.Item("CountryOfOrigin"), dr.Item("YearOfManuf"), dr.Item("VehicleType"), dr.Item("VehLength"),
                                  dr.Item("VehWidth"), dr.Item("VehHeight"), dr.Item("NoOfAxis"), dr.Item("NoOfWheels"), dr.Item("FrontTyreSize"),
                                  dr.Item("MiddleTyreSize"), dr.Item("RearTyreSize"), dr.Item("PermAxleLoadFront"), dr.Item("PermAxleLoadMiddle"),
                                  dr.Item("PermAxleLoadRear"), dr.Item("WeightNVW"), dr.Item("WeightGVW"), dr.Item("PermanentCapacityLoad"),
                                  dr.Item("NoOfPersons"), dr.Item("EngineMake"), dr.Item("EngineNo"), dr.Item("EngineNoOfClys"), dr.Item("hp"), dr.Item("Fuel"),
                                  dr.Item("VehicleUse"),
                                  pUser:=New User(0, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)))
                    End While
                    ' Reached only when every row converted, so the list returned next is
                    ' complete.
                    dr.Close()
                    Return k
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If tocmd.Connection IsNot Nothing Then tocmd.Connection.Close()
            tocmd.Dispose()
        End Try
        ' Reached only when connect() returns False, since both the Try body and the Catch return.
        Return Nothing
    End Function
    ''' <summary>
    ''' adate1 and adate2 go to selectsList as pdatefrom and pdateto. Each row fills only id,
    ''' registration, insurance type, status (from vehiclestatusid), status date, make, company
    ''' number and roadworthiness number.
    ''' </summary>
    Function selectList(adate1 As Date, adate2 As Date) As ArrayList
        Dim tocmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With tocmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectsList"
                    ' Both dates are bound as Date values, including any time part they carry.
                    .Parameters.AddWithValue("pdatefrom", adate1)
                    .Parameters.AddWithValue("pdateto", adate2)
                    dr = .ExecuteReader()
                    Dim k As New ArrayList
                    While dr.Read
                        ' The Char() casts turn each column's text into a character array, which
                        ' VB widens back to String for the constructor parameter. Chassis and
                        ' insurance number are passed as empty strings.
                        k.Add(New logcompanyvehicle(dr.Item("vehiclesid"), CType(dr.Item("vehiclereg"), Char()), dr.Item("InsuranceType"), "",
                                  CType(dr.Item("vehiclestatusid"), Char()), dr.Item("statusdate"), dr.Item("vehiclemake"), "",
                                  dr.Item("VehicleCompanyNo"), dr.Item("RoadWorthinessNo")))
                    End While
                    dr.Close()
                    Return k
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , " List")
        Finally
            If tocmd.Connection IsNot Nothing Then tocmd.Connection.Close()
            tocmd.Dispose()
        End Try
        ' Reached both when connect() fails and after an error, since the Catch shows a message
        ' without returning.
        Return Nothing
    End Function
    ''' <summary>
    ''' Updates the row identified by vehicleid with every detail field. It has the same
    ''' preconditions on employeeUser and User as addCompanyVehicle.
    ''' </summary>
    Function editVehicle() As Boolean
        Dim tocmd As New MySqlCommand
        Try
            If connect() Then
                With tocmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "EditCompanyVehicle"
                    ' vehicleid picks the row to update. An object never given an id sends 0.
                    .Parameters.AddWithValue("pvehicleid", vehicleid)
                    ' The getter already uppercases, so this second ToUpper leaves the text
                    ' unchanged. The same holds for Chasis below.
                    .Parameters.AddWithValue("pvehiclereg", VehicleReg.ToUpper)
                    .Parameters.AddWithValue("pInsuranceType", InsuranceType)
                    .Parameters.AddWithValue("pvehiclemake", VehicleMake)
                    .Parameters.AddWithValue("pchasis", Chasis.ToUpper)
                    .Parameters.AddWithValue("pInsuranceNo", InsuranceNo)
                    .Parameters.AddWithValue("pRearTyreSize", RearTyreSize)
                    .Parameters.AddWithValue("pMiddleTyreSize", MiddleTyreSize)
                    .Parameters.AddWithValue("pFrontTyreSize", FrontTyreSize)
                    .Parameters.AddWithValue("pNoOfWheels", NoOfWheels)
                    .Parameters.AddWithValue("pNoOfAxis", NoOfAxis)
                    .Parameters.AddWithValue("pVehHeight", VehHeight)
                    .Parameters.AddWithValue("pVehWidth", VehWidth)
                    .Parameters.AddWithValue("pVehLength", VehLength)
                    .Parameters.AddWithValue("pVehicleType", VehicleType)
                    .Parameters.AddWithValue("pYearOfManuf", YearOfManuf)
                    .Parameters.AddWithValue("pCountryOfOrigin", CountryOfOrigin)
                    .Parameters.AddWithValue("pColour", Colour)
                    ' employeeid is read here and again for pEmployeeID. A Nothing employeeUser
                    ' throws at this line, and no update runs.
                    .Parameters.AddWithValue("pemployeeUserId", employeeUser.employeeid)
                    .Parameters.AddWithValue("pRoadWorthinessNo", RoadWorthinessNo)
                    .Parameters.AddWithValue("pVehicleCompanyNo", VehicleCompanyNo)
                    .Parameters.AddWithValue("pWeightNVW", WeightNVW)
                    .Parameters.AddWithValue("pPermAxleLoadRear", PermAxleLoadRear)
                    .Parameters.AddWithValue("pPermAxleLoadMiddle", PermAxleLoadMiddle)
                    .Parameters.AddWithValue("pPermAxleLoadFront", PermAxleLoadFront)
                    .Parameters.AddWithValue("pWeightGVW", WeightGVW)
                    .Parameters.AddWithValue("pPermanentCapacityLoad", PermanentCapacityLoad)
                    .Parameters.AddWithValue("pNoOfPersons", NoOfPersons)
                    .Parameters.AddWithValue("pEngineMake", EngineMake)
                    .Parameters.AddWithValue("pEngineNo", EngineNo)
                    .Parameters.AddWithValue("pEngineNoOfClys", EngineNoOfClys)
                    .Parameters.AddWithValue("pHP", HP)
                    .Parameters.AddWithValue("pFUEL", FUEL)
                    .Parameters.AddWithValue("pvehicleUse", VehicleUse)
                    .Parameters.AddWithValue("pinternalVehicle", InternalVehicle)
                    ' This is the only place the status is uppercased before saving;
                    ' addCompanyVehicle sends VehicleStatus exactly as held.
                    .Parameters.AddWithValue("pVehicleStatus", VehicleStatus.ToUpper)
                    .Parameters.AddWithValue("pUserID", User.userid)
                    .Parameters.AddWithValue("pEmployeeID", employeeUser.employeeid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If tocmd.Connection IsNot Nothing Then tocmd.Connection.Close()
            tocmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Moves the vehicle by writing VehicleLocation, not Location; VehicleLocation must be set or
    ''' the call reports an error and returns False. It returns True even when no row has that
    ''' VehicleID, because the affected count is not checked.
    ''' </summary>
    Function ChangeVehiclePosition() As Boolean
        Dim tocmd As New MySqlCommand
        Try
            If connect() Then
                With tocmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' A plain UPDATE with @-named parameters, so the values are bound rather than
                    ' placed into the SQL text.
                    .CommandText = "update log_companyvehicles set VehicleLocationID = @pVehicleLocationID where VehicleID = @pVehicleID"
                    ' Only the destination's destinationID is used; its other fields play no part
                    ' in the move.
                    .Parameters.AddWithValue("@pVehicleLocationID", VehicleLocation.destinationID)
                    .Parameters.AddWithValue("@pVehicleID", vehicleid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            Return False
        Finally
            If tocmd.Connection IsNot Nothing Then tocmd.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Deletes by vehicleid through DeleteVehicles. A message appears only on an error; a zero
    ''' count returns False with no message.
    ''' </summary>
    Function deleteVehicle() As Boolean
        Dim tocmd As New MySqlCommand
        Try
            If connect() Then
                With tocmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "DeleteVehicles"
                    .Parameters.AddWithValue("pvehicleID", vehicleid)
                    ' True only when at least one affected row is reported. Zero falls out of the
                    ' With block, and the function then returns its default, False.
                    If .ExecuteNonQuery() > 0 Then
                        Return True
                    End If
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            Return False
        Finally
            If tocmd.Connection IsNot Nothing Then tocmd.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Lists vehicles with the fields used by vehicleInfo and VehicleMakeName, plus chassis,
    ''' status, insurance type, gross weight and a location name. Errors show a message and give
    ''' Nothing.
    ''' </summary>
    Function selectvehicleInfo() As ArrayList
        Dim tocmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With tocmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectVehicleInfo"
                    dr = .ExecuteReader()
                    Dim k As New ArrayList
                    While dr.Read
                        ' vehiclenumber fills the registration and make fills VehicleMake. The
                        ' destination is built from destinationName with the literal arguments 0,
                        ' 0D and 0D.
                        k.Add(New logcompanyvehicle(dr.Item("vehicleid"), dr.Item("vehiclenumber"), dr.Item("InsuranceType"),
                                  dr.Item("Chasis"), dr.Item("vehiclestatus"), Nothing,
                                  dr.Item("make"), "", dr.Item("VehicleCompanyNo"), dr.Item("RoadWorthinessNo"),
                                  pWeightGVW:=dr.Item("WeightGVW"),
                                  pVehLocation:=New destination(0, dr.Item("destinationName"), 0D, 0D)))
                    End While
                    dr.Close()
                    Return k
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If tocmd.Connection IsNot Nothing Then tocmd.Connection.Close()
            tocmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns one object per vehiclestatus row, each carrying only its status text. Any failure
    ''' shows a message and yields Nothing.
    ''' </summary>
    Function selectvehicleStatus() As ArrayList
        Dim tocmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With tocmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' A text query with no parameters. All columns are fetched, but only
                    ' VehicleStatus is read.
                    .CommandText = "Select * from vehiclestatus"
                    dr = .ExecuteReader()
                    Dim k As New ArrayList
                    While dr.Read
                        ' Each row becomes an object with only VehicleStatus filled. vehicleid is
                        ' 0 and every other field keeps its constructor default.
                        k.Add(New logcompanyvehicle(pvehiclestatus:=dr.Item("VehicleStatus")))
                    End While
                    dr.Close()
                    Return k
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If tocmd.Connection IsNot Nothing Then tocmd.Connection.Close()
            tocmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' With several rows the last one read wins. No rows gives "", and an error or a failed connect
    ''' gives Nothing.
    ''' </summary>
    Function selectvehicleStatusByVehicleID() As String
        Dim tocmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With tocmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectVehicleStatusByVehicleID"
                    ' vehicleid must be set first; otherwise 0 is sent.
                    .Parameters.AddWithValue("pVehicleID", vehicleid)
                    dr = .ExecuteReader()
                    Dim k As String = ""
                    While dr.Read
                        ' Assigning the column to a String converts it, so a NULL status throws
                        ' and the call returns Nothing after a message.
                        k = dr.Item("VehicleStatus")
                    End While
                    dr.Close()
                    Return k
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If tocmd.Connection IsNot Nothing Then tocmd.Connection.Close()
            tocmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the make choices from log_vehiclemake as objects whose only filled field is
    ''' VehicleMake.
    ''' </summary>
    Function selectvehicleMake() As ArrayList
        Dim tocmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With tocmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "Select * from log_vehiclemake"
                    dr = .ExecuteReader()
                    Dim k As New ArrayList
                    While dr.Read
                        ' Each row becomes an object with only VehicleMake filled, uppercased by
                        ' its setter.
                        k.Add(New logcompanyvehicle(pvehiclemake:=dr.Item("Make")))
                    End While
                    dr.Close()
                    Return k
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If tocmd.Connection IsNot Nothing Then tocmd.Connection.Close()
            tocmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Calls the same procedure as SelectDBVehicles but also attaches the driver's name and last
    ''' name. Errors return Nothing with no message.
    ''' </summary>
    Function selectcarnumber() As ArrayList
        Dim tocmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With tocmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectDBVehicles"
                    ' Reads the same rows as SelectDBVehicles. A NULL EmployeeName or
                    ' employeeLastName throws at the constructor call, and the whole call returns
                    ' Nothing.
                    dr = .ExecuteReader()
                    Dim k As New ArrayList
                    While dr.Read
                        ' Companycar becomes InternalVehicle; the employee id is 0 for every row.
                        k.Add(New logcompanyvehicle(dr.Item("CarID"), dr.Item("carnumber"),
                                  pemployeeUser:=New employee(0, dr.Item("EmployeeName"), "", "", "", "", "", Nothing, Nothing, "", dr.Item("employeeLastName"),
                                                              "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                                                              "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False),
                                  pInternalVehicle:=dr.Item("Companycar")))
                    End While
                    dr.Close()
                    Return k
                End With
            End If
        Catch ex As Exception
            ' Errors are dropped without a message, so a caller cannot tell an error from a failed
            ' connect; both give Nothing.
            Return Nothing
        Finally
            If tocmd.Connection IsNot Nothing Then tocmd.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' employeeUser must be set before calling, since its id is the only filter. Each result
    ''' carries just CarID and carnumber.
    ''' </summary>
    Function SelectEmployeeVehicle() As ArrayList
        Dim tocmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With tocmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectEmployeeVehicle"
                    ' employeeid is the only filter. A Nothing employeeUser throws here, and the
                    ' call returns Nothing without a message.
                    .Parameters.AddWithValue("pEmployeeID", employeeUser.employeeid)
                    dr = .ExecuteReader()
                    Dim k As New ArrayList
                    While dr.Read
                        ' carnumber fills VehicleReg, so it reads back uppercased.
                        k.Add(New logcompanyvehicle(dr.Item("CarID"), dr.Item("carnumber")))
                    End While
                    dr.Close()
                    Return k
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If tocmd.Connection IsNot Nothing Then tocmd.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Like selectcarnumber without the employee. Errors return Nothing with no message.
    ''' </summary>
    Function SelectDBVehicles() As ArrayList
        Dim tocmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With tocmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectDBVehicles"
                    dr = .ExecuteReader()
                    Dim k As New ArrayList
                    While dr.Read
                        ' Companycar is converted to the Boolean pInternalVehicle at the call, so
                        ' a NULL flag aborts the whole list.
                        k.Add(New logcompanyvehicle(dr.Item("CarID"), dr.Item("carnumber"), pInternalVehicle:=dr.Item("Companycar")))
                    End While
                    dr.Close()
                    Return k
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If tocmd.Connection IsNot Nothing Then tocmd.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Each truck carries only CarID and carnumber. Errors return Nothing with no message.
    ''' </summary>
    Function selectCompanyTrucks() As ArrayList
        Dim tocmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With tocmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Which vehicles are returned is decided inside selectcompanyTrucks; this
                    ' method only wraps each row.
                    .CommandText = "selectcompanyTrucks"
                    dr = .ExecuteReader()
                    Dim k As New ArrayList
                    While dr.Read
                        k.Add(New logcompanyvehicle(dr.Item("CarID"), dr.Item("carnumber")))
                    End While
                    dr.Close()
                    Return k
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If tocmd.Connection IsNot Nothing Then tocmd.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' oceanHID goes to the procedure as poceanHID. Each row yields a CarID and its trip count.
    ''' </summary>
    Function selectBLInsideTruck(oceanHID As Integer) As ArrayList
        Dim tocmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With tocmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectBLInsideTruck"
                    .Parameters.AddWithValue("poceanHID", oceanHID)
                    dr = .ExecuteReader()
                    Dim k As New ArrayList
                    While dr.Read
                        ' NoOfTrips is converted to Short at this call. A count beyond 32767 or a
                        ' NULL aborts the whole list with a message and returns Nothing.
                        k.Add(New logcompanyvehicle(dr.Item("CarID"),
                                                    pTrip:=dr.Item("NoOfTrips")))
                    End While
                    dr.Close()
                    Return k
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If tocmd.Connection IsNot Nothing Then tocmd.Connection.Close()
            tocmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cardestinations names, each wrapped in an otherwise default object whose
    ''' Location holds the name. Errors give Nothing with no message.
    ''' </summary>
    Function selectDestination() As ArrayList
        Dim tocmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With tocmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from cardestinations"
                    dr = .ExecuteReader()
                    Dim k As New ArrayList
                    While dr.Read
                        ' The destination is built from the destination column with the literal
                        ' arguments 0, 0D and 0D, so only its name comes from the row.
                        k.Add(New logcompanyvehicle(pLocation:=New destination(0, dr.Item("destination"), 0D, 0D)))
                    End While
                    dr.Close()
                    Return k
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If tocmd.Connection IsNot Nothing Then tocmd.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same shape as selectDestination but read from packageexportdestination, so both lists are
    ''' built the same way.
    ''' </summary>
    Function selectpackageDestination() As ArrayList
        Dim tocmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With tocmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from packageexportdestination"
                    dr = .ExecuteReader()
                    Dim k As New ArrayList
                    While dr.Read
                        k.Add(New logcompanyvehicle(pLocation:=New destination(0, dr.Item("destination"), 0D, 0D)))
                    End While
                    dr.Close()
                    Return k
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If tocmd.Connection IsNot Nothing Then tocmd.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns a flat list with four entries per row, in the order employeename, destination,
    ''' clientid, carnumber. With 2 rows there are 8 entries, and row n starts at index 4 * n. No
    ''' rows gives an empty list; an error or a failed connect gives Nothing.
    ''' </summary>
    Function selectDriverCarnumber(ptransid As Integer) As ArrayList
        Dim tocmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With tocmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' The comma join and the WHERE condition keep only driver rows whose
                    ' employeeid matches an employees row. Rows for this transaction without a
                    ' match are left out.
                    .CommandText = "select * from pettycashtransdriver pcd,employees emp where pcd.employeeid = emp.employeeid and pettycashtransid = @ptransid"
                    ' ptransid is bound as a parameter, not concatenated into the query.
                    .Parameters.AddWithValue("@ptransid", ptransid)
                    dr = .ExecuteReader()
                    Dim k As New ArrayList
                    While dr.Read
                        ' employeename, clientid and carnumber are added as raw objects. A NULL in
                        ' any of them lands in the list as DBNull.Value instead of throwing.
                        k.Add(dr.Item("employeename"))
                        ' A NULL destination becomes "", so every row still adds exactly four
                        ' entries and the index arithmetic holds.
                        k.Add(IIf(dr.Item("destination") Is DBNull.Value, "", dr.Item("destination")))
                        k.Add(dr.Item("clientid"))
                        k.Add(dr.Item("carnumber"))
                    End While
                    dr.Close()
                    Return k
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If tocmd.Connection IsNot Nothing Then tocmd.Connection.Close()
        End Try
        Return Nothing
    End Function
    Function selectCommercialCarnumbers() As ArrayList
        Dim tocmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With tocmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' Only rows whose vehicleUse equals the literal 'COMMERCIAL' are returned.
                    ' selectCarnumbers below returns the same shape for every row.
                    .CommandText = "select * from companycarnumbers where vehicleUse = 'COMMERCIAL'"
                    dr = .ExecuteReader()
                    Dim k As New ArrayList
                    While dr.Read
                        ' carID and carnumber fill vehicleid and VehicleReg, while VehicleStatus
                        ' and vehicledescription fill the status and description. A NULL in the
                        ' id, car number, status or description throws and aborts the list.
                        k.Add(New logcompanyvehicle(dr.Item("carID"), dr.Item("carnumber"), pvehiclestatus:=dr.Item("VehicleStatus"), pdescription:=dr.Item("vehicledescription")))
                    End While
                    dr.Close()
                    Return k
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If tocmd.Connection IsNot Nothing Then tocmd.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Unfiltered counterpart of selectCommercialCarnumbers over companycarnumbers, building each
    ''' object the same way.
    ''' </summary>
    Function selectCarnumbers() As ArrayList
        Dim tocmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With tocmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from companycarnumbers"
                    dr = .ExecuteReader()
                    Dim k As New ArrayList
                    While dr.Read
                        k.Add(New logcompanyvehicle(dr.Item("carID"), dr.Item("carnumber"), pvehiclestatus:=dr.Item("VehicleStatus"), pdescription:=dr.Item("vehicledescription")))
                    End While
                    dr.Close()
                    Return k
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If tocmd.Connection IsNot Nothing Then tocmd.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Each vehicle carries its employee from the employeeid, employeename, employeephone and
    ''' employeeLastName columns, plus a location built from logLocationName and the description. A
    ''' NULL in any of these aborts the list.
    ''' </summary>
    Function SelectAllCompanyVehicleAndAssign() As ArrayList
        Dim tocmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With tocmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectCompanyVehiclesAndAssigned"
                    dr = .ExecuteReader()
                    Dim k As New ArrayList
                    While dr.Read
                        k.Add(New logcompanyvehicle(dr.Item("vehicleID"), dr.Item("vehiclenumber"),
                        pemployeeUser:=New employee(dr.Item("employeeid"), dr.Item("employeename"), "", "", "", dr.Item("employeephone"), "", Nothing, Nothing, "",
                                                    dr.Item("employeeLastName"), "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                                                    Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False,
                                                    "", "", "", "", "", False, False),
                        pVehLocation:=New destination(0, dr.Item("logLocationName"), 0D, 0D),
                        pdescription:=dr.Item("VehicleDescription")))
                    End While
                    dr.Close()
                    Return k
                End With
            End If
        Catch ex As Exception
        Finally
            If tocmd.Connection IsNot Nothing Then tocmd.Connection.Close()
        End Try
        ' The Catch above swallows errors without a message, so an error and a failed connect both
        ' end here with Nothing.
        Return Nothing
    End Function
    ''' <summary>
    ''' drvName and VehicleReg must not be Nothing, because both are uppercased here, and
    ''' employeeUser must be set. The registration is sent as pname.
    ''' </summary>
    Function addcarnumber(drvName As String) As Boolean
        Dim tocmd As New MySqlCommand
        Try
            If connect() Then
                With tocmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addcarnumbers"
                    .Parameters.AddWithValue("pname", VehicleReg.ToUpper)
                    .Parameters.AddWithValue("pDescription", description)
                    ' pCompanycar carries InternalVehicle, the flag the car-number list methods
                    ' fill from a Companycar column.
                    .Parameters.AddWithValue("pCompanycar", InternalVehicle)
                    .Parameters.AddWithValue("pEmployeeID", employeeUser.employeeid)
                    .Parameters.AddWithValue("pDriverName", drvName.ToUpper)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation, "")
            Return False
        Finally
            If tocmd.Connection IsNot Nothing Then tocmd.Connection.Close()
            tocmd.Dispose()
        End Try
        ' Reached only when connect() returns False, since the Try body and the Catch both return.
        Return False
    End Function
    ''' <summary>
    ''' Dest is sent exactly as given, without the uppercasing applied to car numbers.
    ''' </summary>
    Function add_destination(Dest As String) As Boolean
        Dim tocmd As New MySqlCommand
        Try
            If connect() Then
                With tocmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "adddestination"
                    .Parameters.AddWithValue("pname", Dest)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation, "")
            Return False
        Finally
            If tocmd.Connection IsNot Nothing Then tocmd.Connection.Close()
            tocmd.Dispose()
        End Try
        ' Reached only when connect() returns False.
        Return False
    End Function

    ''' <summary>
    ''' Dest is sent exactly as given through addExportdestination.
    ''' </summary>
    Function addExportDestination(Dest As String) As Boolean
        Dim tocmd As New MySqlCommand
        Try
            If connect() Then
                With tocmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addExportdestination"
                    .Parameters.AddWithValue("pname", Dest)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation, "")
            Return False
        Finally
            If tocmd.Connection IsNot Nothing Then tocmd.Connection.Close()
            tocmd.Dispose()
        End Try
        ' Reached only when connect() returns False.
        Return False
    End Function
    ''' <summary>
    ''' The procedure receives VehicleReg as pname together with transid and carnum, so VehicleReg
    ''' must be set before calling.
    ''' </summary>
    Function addpettycashdriver(empid As Integer, transid As Integer, carnum As String) As Boolean
        Dim tocmd As New MySqlCommand
        Try
            If connect() Then
                With tocmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addpettycashdriverdetails"
                    ' VehicleReg is uppercased by its getter, while carnum goes exactly as given.
                    .Parameters.AddWithValue("pname", VehicleReg)
                    .Parameters.AddWithValue("ptransid", transid)
                    .Parameters.AddWithValue("pcarnumber", carnum)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation, "")
            Return False
        Finally
            If tocmd.Connection IsNot Nothing Then tocmd.Connection.Close()
            tocmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Returns 1 once the procedure runs, whatever number of rows it removed, and 0 on an error or
    ''' a failed connect. deleteVehicle, by contrast, checks the affected count.
    ''' </summary>
    Function deletecompanycar() As Integer
        Dim tocmd As New MySqlCommand
        Try
            If connect() Then
                With tocmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletecompanycar"
                    ' vehicleid selects the car to delete; 0 is sent if it was never set.
                    .Parameters.AddWithValue("pVehicleID", vehicleid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            Return 0
        Finally
            If tocmd.Connection IsNot Nothing Then tocmd.Connection.Close()
            tocmd.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Updates the car-number row for vehicleid with registration, description and the company-car
    ''' flag. Returns 1 once the call runs and 0 on an error or a failed connect.
    ''' </summary>
    Function EditCompanyCar() As Integer
        Dim tocmd As New MySqlCommand
        Try
            If connect() Then
                With tocmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "EditCarnumbers"
                    ' VehicleReg reaches the procedure as pcarnumber, uppercased by its getter.
                    ' Description and the company-car flag go as held.
                    .Parameters.AddWithValue("pcarnumber", VehicleReg)
                    .Parameters.AddWithValue("pDescription", description)
                    .Parameters.AddWithValue("pCompanycar", InternalVehicle)
                    ' selectCarnumbers and selectCommercialCarnumbers fill vehicleid from carID,
                    ' so their objects already carry this key.
                    .Parameters.AddWithValue("pVehicleID", vehicleid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            Return 0
        Finally
            If tocmd.Connection IsNot Nothing Then tocmd.Connection.Close()
            tocmd.Dispose()
        End Try
        Return 0
    End Function
End Class
