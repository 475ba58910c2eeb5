' Represents one logbook entry and moves it to and from a MySQL database. The entry covers
' employee, vehicle, activity, start and destination, client, yard, cargo figures and billing
' flags. Write methods copy the instance's own properties into stored-procedure parameters, so
' every related object a call dereferences must be set first. Read methods walk a MySqlDataReader
' and build a new LogBook per row through the long optional-argument constructor, filling related
' objects with only the IDs and names the row carries. Every database method first requires
' connect() to return True, then uses the shared connection _cn, shows exceptions in a message box
' instead of rethrowing, and closes the connection in Finally, so failures come back as 0, False
' or Nothing.
Imports MySql.Data.MySqlClient

Public Class LogBook
    Private _logID As Integer
    ''' <summary>
    ''' Related objects such as this one are held by reference, and the write methods read their ID
    ''' members (employeeid here), so a Nothing value surfaces only when a write is attempted.
    ''' </summary>
    Private _employee As employee
    Private _companycar As logcompanyvehicle
    Private _logDate As Date
    Private _logActivity As logactivity
    Private _logStamp As Date
    Private _Startlocation As destination
    Private _DestinationLocation As destination
    Private _User As User
    Private _logDetails As String
    Private _billoflading As String
    Private _Client As client
    ''' <summary>
    ''' Defaults to True through the constructor's optional argument, not to the Boolean default
    ''' False.
    ''' </summary>
    Private _internalvehicle As Boolean
    ''' <summary>
    ''' The only free-text field that is stored exactly as given; the other string fields are
    ''' upper-cased by their properties.
    ''' </summary>
    Private _logStatus As String
    Private _tonnage As Decimal
    Private _rate As Decimal
    Private _delNote As String
    Private _invoiced As Boolean
    ''' <summary>
    ''' Export has no constructor parameter, so it starts False on every instance and changes only
    ''' through the Export property before AddLog, AddLogClient, EditLog or EditClientLog sends it.
    ''' </summary>
    Private _export As Boolean
    Private _yard As yard
    Private _startOdometer As Decimal
    Private _amount As Decimal
    Private _packageDescription As String
    ''' <summary>
    ''' Held as Integer even though the Qty property exposes Decimal, so any fractional part is lost
    ''' on assignment.
    ''' </summary>
    Private _qty As Integer
    Private _oceanmaster As OceanMaster
    ''' <summary>
    ''' Reader reused by most query methods; each of them reassigns it from ExecuteReader and closes
    ''' it before returning the list or object.
    ''' </summary>
    Private _Rd As MySqlDataReader
    ''' <summary>
    ''' One command object per instance, shared by most methods; each method resets Connection,
    ''' CommandType and CommandText before running it.
    ''' </summary>
    Private _cm As New MySqlCommand
    ''' <summary>
    ''' List that the instance-level query methods append rows to and then return, so the caller
    ''' receives this same field object.
    ''' </summary>
    Private ArrList As New ArrayList

    ''' <summary>
    ''' Exposes the Integer field as Decimal so it can be passed with the other numeric cargo
    ''' fields; reads always return a whole number.
    ''' </summary>
    Public Property Qty As Decimal
        Get
            Return CType(_qty, Decimal)
        End Get
        Set(value As Decimal)
            ' Assigning a Decimal narrows it to Integer with Visual Basic's banker's rounding: 2.5
            ' stores 2, 3.5 stores 4, and 2.6 stores 3. A value outside the Integer range raises
            ' an OverflowException here.
            _qty = value
        End Set
    End Property

    ''' <summary>
    ''' Upper-cased both when stored and when read, so "crates" set here comes back as "CRATES" and
    ''' is sent that way by AddLogClient and EditLog.
    ''' </summary>
    Public Property PackageDescription As String
        Get
            Return _packageDescription.ToUpper
        End Get
        Set(value As String)
            ' Calling ToUpper on the incoming value means assigning Nothing throws a
            ' NullReferenceException; the constructor passes "" by default, so the field holds a
            ' string from construction onward.
            _packageDescription = value.ToUpper
        End Set
    End Property


    Public Property Tonnage As Decimal
        Get
            Return _tonnage
        End Get
        Set(value As Decimal)
            _tonnage = value
        End Set
    End Property

    Public Property Amount As Decimal
        Get
            Return _amount
        End Get
        Set(value As Decimal)
            _amount = value
        End Set
    End Property

    Public Property StartOdometer As Decimal
        Get
            Return _startOdometer
        End Get
        Set(value As Decimal)
            _startOdometer = value
        End Set
    End Property

    Public Property Export As Boolean
        Get
            Return _export
        End Get
        Set(value As Boolean)
            _export = value
        End Set
    End Property

    Public Property Yard As yard
        Get
            Return _yard
        End Get
        Set(value As yard)
            _yard = value
        End Set
    End Property

    Public Property Customer As client
        Get
            Return _Client
        End Get
        Set(value As client)
            _Client = value
        End Set
    End Property

    Public Property Invoiced As Boolean
        Get
            Return _invoiced
        End Get
        Set(value As Boolean)
            _invoiced = value
        End Set
    End Property

    Public Property Internalvehicle As Boolean
        Get
            Return _internalvehicle
        End Get
        Set(value As Boolean)
            _internalvehicle = value
        End Set
    End Property

    Public Property Rate As Decimal
        Get
            Return _rate
        End Get
        Set(value As Decimal)
            _rate = value
        End Set
    End Property

    ''' <summary>
    ''' Same upper-casing rule as PackageDescription: a delivery note set as "dn-12" is stored and
    ''' returned as "DN-12", and Nothing cannot be assigned.
    ''' </summary>
    Public Property DeliveryNote As String
        Get
            Return _delNote.ToUpper
        End Get
        Set(value As String)
            _delNote = value.ToUpper.ToUpper
        End Set
    End Property


    ''' <summary>
    ''' Upper-cased on set and get like the other text fields. The query methods map a NULL
    ''' logDetails column to "" before it reaches this setter, because ToUpper cannot run on a
    ''' database null.
    ''' </summary>
    Public Property LogDetails As String
        Get
            Return _logDetails.ToUpper
        End Get
        Set(value As String)
            _logDetails = value.ToUpper
        End Set
    End Property


    Public Property LogID As Integer
        Get
            Return _logID
        End Get
        Set(value As Integer)
            _logID = value
        End Set
    End Property


    Public Property LogDate As Date
        Get
            Return _logDate
        End Get
        Set(value As Date)
            _logDate = value
        End Set
    End Property

    Public Property LogStamp As Date
        Get
            Return _logStamp
        End Get
        Set(value As Date)
            _logStamp = value
        End Set
    End Property

    ''' <summary>
    ''' Sent unchanged by ChangeLogStatus, EditLog and EditClientLog, so its casing is whatever the
    ''' caller or the database supplied.
    ''' </summary>
    Public Property LogStatus As String
        Get
            Return _logStatus
        End Get
        Set(value As String)
            _logStatus = value
        End Set
    End Property

    Public Property myemployee As employee
        Get
            Return _employee
        End Get
        Set(value As employee)
            _employee = value
        End Set
    End Property


    Public Property companycar As logcompanyvehicle
        Get
            Return _companycar
        End Get
        Set(value As logcompanyvehicle)
            _companycar = value
        End Set
    End Property

    ''' <summary>
    ''' Besides its ID, which the write methods send, the date-range SelectLogs overload reads
    ''' logactivitytype from this object, so it must be set before that query.
    ''' </summary>
    Public Property logactivity As logactivity
        Get
            Return _logActivity
        End Get
        Set(value As logactivity)
            _logActivity = value
        End Set
    End Property

    Public Property Startlocation As destination
        Get
            Return _Startlocation
        End Get
        Set(value As destination)
            _Startlocation = value
        End Set
    End Property

    Public Property Destinationlocation As destination
        Get
            Return _DestinationLocation
        End Get
        Set(value As destination)
            _DestinationLocation = value
        End Set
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
    ''' Upper-cased like the other text fields; SearchLogs compares against whatever string the
    ''' caller passes, which this property does not touch.
    ''' </summary>
    Public Property Billoflading As String
        Get
            Return _billoflading.ToUpper
        End Get
        Set(value As String)
            _billoflading = value.ToUpper
        End Set
    End Property

    Public Property Oceanmaster As OceanMaster
        Get
            Return _oceanmaster
        End Get
        Set(value As OceanMaster)
            _oceanmaster = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional, so callers fill only the positions they need by leaving commas
    ''' empty, as the query methods do. Omitted values take the type defaults: Integer and Decimal
    ''' 0, Date Date.MinValue, Boolean False, references Nothing. The exceptions are
    ''' Internalvehicle, which defaults to True, Qty, which defaults to 1, and the strings, which
    ''' default to "". For example, New LogBook(5) gives LogID 5, Qty 1, Internalvehicle True, empty
    ''' strings and Nothing for every related object.
    ''' </summary>
    Sub New(Optional ByVal C_logID As Integer = Nothing, Optional ByVal C_employee As employee = Nothing, Optional ByVal C_companycar As logcompanyvehicle = Nothing, Optional ByVal C_logDate As Date = Nothing, Optional ByVal C_logActivity As logactivity = Nothing, Optional ByVal C_logStamp As Date = Nothing, Optional ByVal C_Startlocation As destination = Nothing, Optional ByVal C_DestLoc As destination = Nothing, Optional ByVal C_User As User = Nothing, Optional ByVal C_LogDetails As String = "", Optional ByVal C_Billoflading As String = "", Optional ByVal C_Client As client = Nothing, Optional ByVal c_internalVehicle As Boolean = True, Optional ByVal C_logStatus As String = "", Optional ByVal C_Rate As Decimal = Nothing, Optional ByVal C_DelNote As String = "", Optional ByVal C_Invoiced As Boolean = Nothing, Optional ByVal C_yard As yard = Nothing, Optional ByVal C_startOdometer As Decimal = Nothing, Optional ByVal C_Amount As Decimal = Nothing, Optional ByVal C_Tonnage As Decimal = Nothing, Optional ByVal C_PackageDescription As String = "", Optional ByVal C_Qty As Integer = 1, Optional ByVal C_Oceanmaster As OceanMaster = Nothing)
        ' Values are assigned through the properties rather than the fields, so the upper-casing
        ' and Qty conversion rules apply from construction on.
        LogID = C_logID
        myemployee = C_employee
        companycar = C_companycar
        LogDate = C_logDate
        logactivity = C_logActivity
        LogStamp = C_logStamp
        Startlocation = C_Startlocation
        Destinationlocation = C_DestLoc
        User = C_User
        ' Each string goes through an upper-casing setter, so an explicit Nothing argument here
        ' throws, while an omitted one becomes "".
        LogDetails = C_LogDetails
        Billoflading = C_Billoflading
        Customer = C_Client
        Internalvehicle = c_internalVehicle
        LogStatus = C_logStatus
        DeliveryNote = C_DelNote
        Rate = C_Rate
        ' A Boolean optional default of Nothing evaluates to False, so Invoiced starts False
        ' unless a value is passed.
        Invoiced = C_Invoiced
        Yard = C_yard
        StartOdometer = C_startOdometer
        Amount = C_Amount
        Tonnage = C_Tonnage
        PackageDescription = C_PackageDescription
        ' The Integer argument widens into the Decimal property and narrows back into the Integer
        ' field, so whole values arrive unchanged.
        Qty = C_Qty
        Oceanmaster = C_Oceanmaster

    End Sub

    ''' <summary>
    ''' Inserts the entry through AddDayLog and returns 1 once the procedure runs. It returns 0 when
    ''' connect() fails or any exception occurs, including a NullReferenceException from an unset
    ''' related object.
    ''' </summary>
    Public Function AddLog() As Integer

        Try

            ' Everything that follows depends on connect() returning True; when it does not, the
            ' method skips to the final Return 0.
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddDayLog"

                    ' Clearing is required because _cm keeps the parameters of whichever method
                    ' used it last, and stale names would be sent to this procedure too.
                    .Parameters.Clear()
                    ' Parameter names must match the stored procedure's parameter names.
                    ' myemployee, companycar, logactivity, Startlocation, Destinationlocation,
                    ' User, Customer and Yard must all be non-Nothing, because each is
                    ' dereferenced here.
                    .Parameters.AddWithValue("PemployeeID", myemployee.employeeid)
                    .Parameters.AddWithValue("PcarID", companycar.vehicleid)
                    .Parameters.AddWithValue("PlogDate", Me.LogDate)
                    .Parameters.AddWithValue("PlogActivity", Me.logactivity.logactivityid)
                    .Parameters.AddWithValue("PlogStartLocationID", Me.Startlocation.destinationID)
                    .Parameters.AddWithValue("PlogDestLocationID", Me.Destinationlocation.destinationID)
                    .Parameters.AddWithValue("Puserid", Me.User.userid)
                    .Parameters.AddWithValue("PlogDetails", Me.LogDetails)
                    .Parameters.AddWithValue("PBilloflading", Me.Billoflading)
                    .Parameters.AddWithValue("PClientID", Me.Customer.clientid)
                    .Parameters.AddWithValue("PInternalvehicle", Me.Internalvehicle)
                    .Parameters.AddWithValue("pDeliveryNote", Me.DeliveryNote)
                    .Parameters.AddWithValue("pRate", Me.Rate)
                    .Parameters.AddWithValue("pExport", Me.Export)
                    .Parameters.AddWithValue("pYardID", Me.Yard.yardid)
                    .Parameters.AddWithValue("pStartOdometer", Me.StartOdometer)
                    .ExecuteNonQuery()
                    ' The success value depends only on the procedure running without error, not
                    ' on how many rows it changed.
                    Return 1
                End With
            End If
        Catch ex As Exception
            ' The error is shown to the user and swallowed, so callers learn of it only through
            ' the 0 result.
            MsgBox(ex.Message)
            Return 0
        Finally
            ' Finally runs even after the Return inside Try, so the connection is closed on the
            ' success path, the error path and the failed-connect path alike, provided a
            ' connection was assigned.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try

        ' Reached only when connect() returns False.
        Return 0

    End Function


    ''' <summary>
    ''' Inserts the entry with its cargo and billing fields through AddDayLogClient and returns the
    ''' lgID value the procedure yields. It returns 0 when no row comes back, connect() fails or an
    ''' exception occurs.
    ''' </summary>
    Public Function AddLogClient() As Integer

        ' Starts at 0, which is what the method returns if the procedure yields no rows.
        Dim ilogID As Integer
        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddDayLogClient"

                    .Parameters.Clear()
                    .Parameters.AddWithValue("PemployeeID", myemployee.employeeid)
                    .Parameters.AddWithValue("PcarID", companycar.vehicleid)
                    .Parameters.AddWithValue("PlogDate", Me.LogDate)
                    .Parameters.AddWithValue("PlogActivity", Me.logactivity.logactivityid)
                    .Parameters.AddWithValue("PlogStartLocationID", Me.Startlocation.destinationID)
                    .Parameters.AddWithValue("PlogDestLocationID", Me.Destinationlocation.destinationID)
                    ' Compared with AddLog, this call also sends tonnage, amount, package
                    ' description, quantity and job type, but not the start odometer.
                    .Parameters.AddWithValue("PDeliveryNote", Me.DeliveryNote)
                    .Parameters.AddWithValue("Puserid", Me.User.userid)
                    .Parameters.AddWithValue("PlogDetails", Me.LogDetails)
                    .Parameters.AddWithValue("PBilloflading", Me.Billoflading)
                    .Parameters.AddWithValue("PClientID", Me.Customer.clientid)
                    .Parameters.AddWithValue("PInternalvehicle", Me.Internalvehicle)
                    .Parameters.AddWithValue("pExport", Me.Export)
                    .Parameters.AddWithValue("pYardID", Me.Yard.yardid)
                    .Parameters.AddWithValue("pRate", Me.Rate)
                    .Parameters.AddWithValue("pTonnage", Me.Tonnage)
                    .Parameters.AddWithValue("pAmount", Me.Amount)
                    .Parameters.AddWithValue("pPackageDescription", Me.PackageDescription)
                    .Parameters.AddWithValue("pQty", Me.Qty)
                    ' Requires Oceanmaster to be set; a Nothing value throws here and the method
                    ' returns 0 after showing the message.
                    .Parameters.AddWithValue("pJobType", Me.Oceanmaster.JobType)


                    ' ExecuteReader is used instead of ExecuteNonQuery because the procedure
                    ' returns the identifier in a result row.
                    _Rd = .ExecuteReader

                    ' If several rows come back, each overwrites ilogID, so the last row's lgID is
                    ' returned; with rows 41 and 42, the result is 42.
                    While _Rd.Read

                        ilogID = _Rd.Item("lgID")

                    End While
                    ' The reader is closed before Finally closes the connection.
                    _Rd.Close()

                    Return ilogID
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try

        Return 0

    End Function


    ''' <summary>
    ''' Lists logbook entries from SelectDayLog without adding parameters of its own; each row
    ''' becomes a LogBook whose related objects carry only names and display values.
    ''' </summary>
    Public Function SelectLogs() As ArrayList

        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectDayLog"

                    _Rd = .ExecuteReader

                    While _Rd.Read

                        ' Employee, department, vehicle, activity and both destinations are built
                        ' with ID 0 and only their text columns, so these objects serve display,
                        ' not further writes. A NULL Destination is turned into Nothing before
                        ' reaching the destination constructor. The client argument is skipped, so
                        ' Customer stays Nothing. The vehicle description sits far down the
                        ' logcompanyvehicle argument list, and the empty commas must stay aligned
                        ' with that constructor's parameters.
                        Dim NewLog As New LogBook(_Rd.Item("logID"),
                                                  New employee(0, _Rd.Item("employeename"), , , , _Rd.Item("EmployeePhone"), , New dept(0, _Rd.Item("DeptName")), , , _Rd.Item("EmployeeLastName")),
                                                  New logcompanyvehicle(0, _Rd.Item("Vehiclenumber"), , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , _Rd.Item("VehicleDescription")), _Rd.Item("logdate"),
                                                  New logactivity(0, _Rd.Item("Activity")),
                                                  _Rd.Item("logStamp"),
                                                  New destination(0, _Rd.Item("Startlocation")),
                                                  New destination(0, IIf(_Rd.Item("Destination") Is DBNull.Value, Nothing, _Rd.Item("Destination"))),
                                                  New User(_Rd.Item("userid")), _Rd.Item("logDetails"), _Rd.Item("Billoflading"), , _Rd.Item("InternalVehicle"))

                        ' Each row's LogBook is appended to the ArrList field.
                        ArrList.Add(NewLog)

                    End While
                    _Rd.Close()

                    ' The returned list is the instance's ArrList field itself.
                    Return ArrList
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
    ''' Lists entries between pdate1 and pdate2 from SelectDayLogAll for the activity type held in
    ''' this instance's logactivity. Rows are mapped to fully populated LogBook objects, including
    ''' client, billing and cargo fields.
    ''' </summary>
    Public Function SelectLogs(ByVal pdate1 As Date, ByVal pdate2 As Date) As ArrayList

        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectDayLogAll"

                    .Parameters.Clear()
                    .Parameters.AddWithValue("plogdate1", pdate1)
                    .Parameters.AddWithValue("plogdate2", pdate2)
                    ' The instance must have logactivity set before this call, because its
                    ' logactivitytype filters the query.
                    .Parameters.AddWithValue("pActType", Me.logactivity.logactivitytype)
                    _Rd = .ExecuteReader

                    While _Rd.Read

                        ' NULL Destination becomes Nothing and NULL logDetails becomes "", the
                        ' latter because LogDetails upper-cases its value and cannot take a
                        ' database null. Invoiced and StartOdometer are skipped and default to
                        ' False and 0. Yard carries only its name with ID 0, while employee,
                        ' vehicle and client keep their real IDs, and OceanMaster receives its ID
                        ' and the jobType column.
                        Dim NewLog As New LogBook(_Rd.Item("logID"), New employee(_Rd.Item("employeeID"), _Rd.Item("employeename"), , , , _Rd.Item("EmployeePhone"), , New dept(0, _Rd.Item("DeptName")), , , _Rd.Item("EmployeeLastName")),
                                                  New logcompanyvehicle(_Rd.Item("CarID"), _Rd.Item("carnumber"), , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , _Rd.Item("vehicleDescription")), _Rd.Item("logdate"),
                                                  New logactivity(0, _Rd.Item("Activity")),
                                                  _Rd.Item("logStamp"),
                                                  New destination(0, _Rd.Item("Startlocation")),
                                                  New destination(0, IIf(_Rd.Item("Destination") Is DBNull.Value, Nothing, _Rd.Item("Destination"))),
                                                  New User(_Rd.Item("userid")),
                                                  IIf(_Rd.Item("logDetails") Is DBNull.Value, "", _Rd.Item("logDetails")),
                                                  _Rd.Item("Billoflading"),
                                                  New client(_Rd.Item("clientID"), _Rd.Item("clientname"), , , , , , , , _Rd.Item("clientnumber")),
                                                  _Rd.Item("InternalVehicle"),
                                                  _Rd.Item("LogStatus"),
                                                  _Rd.Item("Rate"),
                                                  _Rd.Item("DeliveryNote"),
                                                  ,
                                                  New yard(0, _Rd.Item("yardName")), , _Rd.Item("Amount"),
                                                  _Rd.Item("Tonnage"),
                                                  _Rd.Item("PackageDescription"),
                                                  _Rd.Item("Qty"),
                                                  New OceanMaster(_Rd.Item("OceanmasterID"), , , , , , , , , , , , , , , , , , , , , , , , , , , , , _Rd.Item("jobType")))


                        ' Each row's LogBook is appended to the ArrList field.
                        ArrList.Add(NewLog)

                    End While
                    _Rd.Close()

                    ' Returns the ArrList field itself.
                    Return ArrList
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
    ''' Finds entries through SearchDayLogAll using the bill-of-lading text BL, and maps each row
    ''' exactly as the date-range SelectLogs does.
    ''' </summary>
    Public Function SearchLogs(ByVal BL As String) As ArrayList

        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SearchDayLogAll"
                    .Parameters.Clear()
                    ' BL is passed as given; any matching rule, such as exact or partial, belongs
                    ' to the stored procedure.
                    .Parameters.AddWithValue("pBL", BL)
                    _Rd = .ExecuteReader

                    While _Rd.Read

                        ' Uses the same column-to-argument mapping as the date-range overload, so
                        ' a change to one should be mirrored in the other to keep the objects
                        ' alike.
                        Dim NewLog As New LogBook(_Rd.Item("logID"), New employee(_Rd.Item("employeeID"), _Rd.Item("employeename"), , , , _Rd.Item("EmployeePhone"), , New dept(0, _Rd.Item("DeptName")), , , _Rd.Item("EmployeeLastName")),
                                                  New logcompanyvehicle(_Rd.Item("CarID"), _Rd.Item("carnumber"), , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , _Rd.Item("vehicleDescription")), _Rd.Item("logdate"),
                                                  New logactivity(0, _Rd.Item("Activity")),
                                                  _Rd.Item("logStamp"),
                                                  New destination(0, _Rd.Item("Startlocation")),
                                                  New destination(0, IIf(_Rd.Item("Destination") Is DBNull.Value, Nothing, _Rd.Item("Destination"))),
                                                  New User(_Rd.Item("userid")),
                                                  IIf(_Rd.Item("logDetails") Is DBNull.Value, "", _Rd.Item("logDetails")),
                                                  _Rd.Item("Billoflading"),
                                                  New client(_Rd.Item("clientID"), _Rd.Item("clientname"), , , , , , , , _Rd.Item("clientnumber")),
                                                  _Rd.Item("InternalVehicle"),
                                                  _Rd.Item("LogStatus"),
                                                  _Rd.Item("Rate"),
                                                  _Rd.Item("DeliveryNote"),
                                                  ,
                                                  New yard(0, _Rd.Item("yardName")), , _Rd.Item("Amount"),
                                                  _Rd.Item("Tonnage"),
                                                  _Rd.Item("PackageDescription"),
                                                  _Rd.Item("Qty"),
                                                  New OceanMaster(_Rd.Item("OceanmasterID"), , , , , , , , , , , , , , , , , , , , , , , , , , , , , _Rd.Item("jobType")))


                        ArrList.Add(NewLog)

                    End While
                    _Rd.Close()

                    Return ArrList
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
    ''' Lists bookings from SelectBookings; the rows have no vehicle, start location or yard, so
    ''' those are filled with empty objects rather than Nothing.
    ''' </summary>
    Public Function SelectBookings() As ArrayList

        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectBookings"

                    _Rd = .ExecuteReader

                    While _Rd.Read

                        ' Empty logcompanyvehicle, start destination and yard objects are passed,
                        ' so code reading those properties gets objects rather than Nothing.
                        ' StartOdometer and Amount are skipped and stay 0. The row's Billoflading
                        ' is passed both to this LogBook and, at a later position, to the
                        ' OceanMaster constructor.
                        Dim NewLog As New LogBook(_Rd.Item("logID"), New employee(_Rd.Item("employeeID"), _Rd.Item("employeename"), , , , _Rd.Item("EmployeePhone"), , New dept(0, _Rd.Item("DeptName")), , , _Rd.Item("EmployeeLastName")),
                                                  New logcompanyvehicle, _Rd.Item("logdate"),
                                                  New logactivity(0, _Rd.Item("Activity")),
                                                  _Rd.Item("logStamp"),
                                                  New destination,
                                                  New destination(0, IIf(_Rd.Item("Destination") Is DBNull.Value, Nothing, _Rd.Item("Destination"))),
                                                  New User(_Rd.Item("userid")),
                                                  IIf(_Rd.Item("logDetails") Is DBNull.Value, "", _Rd.Item("logDetails")),
                                                  _Rd.Item("Billoflading"),
                                                  New client(_Rd.Item("clientID"), _Rd.Item("clientname"), , , , , , , , _Rd.Item("clientnumber")),
                                                  _Rd.Item("InternalVehicle"),
                                                  _Rd.Item("LogStatus"),
                                                  _Rd.Item("Rate"),
                                                  _Rd.Item("DeliveryNote"),
                                                  ,
                                                  New yard,
                                                  ,
                                                  ,
                                                  _Rd.Item("Tonnage"),
                                                  _Rd.Item("PackageDescription"),
                                                  _Rd.Item("Qty"),
                                                  New OceanMaster(_Rd.Item("OceanmasterID"), , , , _Rd.Item("Billoflading")))


                        ' Each row's LogBook is appended to the ArrList field.
                        ArrList.Add(NewLog)

                    End While
                    _Rd.Close()

                    Return ArrList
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
    ''' Lists the containers linked to this entry by calling selectTransportContainers with LogID as
    ''' the master ID. Each row becomes a shipmentcontainer carrying container number, seal number
    ''' and a LogBook holding the row's LogId.
    ''' </summary>
    Public Function selectTransportContainernumbers() As ArrayList
        Dim rdr As MySqlDataReader
        ' This local command hides the _cm field, so this method neither touches nor depends on
        ' the instance's shared command.
        Dim _cm As New MySqlCommand

        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectTransportContainers"
                    ' LogID must be set beforehand; an unset LogID sends 0.
                    .Parameters.AddWithValue("pMasterID", Me.LogID)
                    rdr = .ExecuteReader

                    ' A new local list is made on each call, separate from the ArrList field.
                    Dim ArrList As New ArrayList
                    While rdr.Read
                        ' Only the container number, seal number and owning log are filled; the
                        ' other shipmentcontainer positions stay at their defaults.
                        Dim ccList As New shipmentcontainer(, , rdr.Item("ContainerNumber"), , , , rdr.Item("sealNumber"), , , , New LogBook(rdr.Item("LogId")))
                        ArrList.Add(ccList)

                    End While

                    Return ArrList

                End With


            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            ' Disposes only the local command made for this call.
            _cm.Dispose()
        End Try

        Return Nothing

    End Function

    ''' <summary>
    ''' Looks up the entry matching a reference number through SelectLogByRefNo and returns it, or
    ''' Nothing when no row matches or the call fails.
    ''' </summary>
    Public Function SelectLogs(refNo As String) As LogBook

        ' The local variable shares the class name; after New the name still resolves to the
        ' class, so the constructor call below works.
        Dim LogBook As LogBook
        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectLogByRefNo"

                    .Parameters.Clear()
                    .Parameters.AddWithValue("pRefNo", refNo)

                    _Rd = .ExecuteReader

                    ' Set before reading so that an empty result returns Nothing.
                    LogBook = Nothing
                    While _Rd.Read
                        ' If several rows match, the last one wins. The result carries only the
                        ' log ID, a vehicle built from VehicleID alone and the client's ID, name
                        ' and number; other fields keep the constructor defaults.
                        LogBook = New LogBook(_Rd.Item("logID"), , New logcompanyvehicle(_Rd.Item("VehicleID")), , , , , , , , , New client(_Rd.Item("clientID"), _Rd.Item("ClientName"), , , , , , , , _Rd.Item("ClientNumber")))

                    End While
                    _Rd.Close()

                    Return LogBook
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
    ''' Lists entries from selectNewTransportCustomers as LogBook objects with vehicle number,
    ''' activity, bill of lading and client. It uses its own local command and list.
    ''' </summary>
    Public Function selectNewTransportCustomers() As ArrayList
        ' Local command, separate from the _cm field.
        Dim _cm As New MySqlCommand
        Dim rdr As MySqlDataReader

        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectNewTransportCustomers"

                    Dim ArrList As New ArrayList

                    rdr = .ExecuteReader

                    While rdr.Read
                        ' The vehicle gets its number as the second constructor argument and no
                        ' ID. Internalvehicle is passed True explicitly, which matches the
                        ' constructor default.
                        Dim newlog As New LogBook(rdr.Item("logID"), , New logcompanyvehicle(, rdr.Item("CarNumber")), , New logactivity(0, rdr.Item("activity")), , , , , , rdr.Item("BillofLading"), New client(rdr.Item("clientID"), rdr.Item("ClientName"), , , , , , , , rdr.Item("ClientNumber")), True)
                        ArrList.Add(newlog)
                    End While
                    rdr.Close()

                    Return ArrList
                End With
            End If
        Catch ex As Exception
            ' Unlike the other handlers, this one shows an exclamation icon and an empty title.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try

        Return Nothing


    End Function

    ''' <summary>
    ''' Lists one vehicle's entries between d1 and d2 by calling SelectDayLog with PcarID and the
    ''' date range, unlike the parameterless overload, which calls the same procedure without them.
    ''' </summary>
    Public Function SelectLogs(ByVal d1 As Date, ByVal d2 As Date, ByVal vehid As Integer) As ArrayList

        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectDayLog"
                    ' Clearing leaves exactly the three parameters that follow.
                    .Parameters.Clear()
                    .Parameters.AddWithValue("PcarID", vehid)
                    .Parameters.AddWithValue("Plogdate1", d1)
                    .Parameters.AddWithValue("Plogdate2", d2)

                    _Rd = .ExecuteReader

                    While _Rd.Read

                        ' Rate is fixed at 0 rather than read from the row. This overload is the
                        ' one that reads startOdometer, and the employee carries only its ID and
                        ' name. NULL Destination and logDetails are mapped to Nothing and "".
                        Dim NewLog As New LogBook(_Rd.Item("logID"), New employee(_Rd.Item("employeeID"), _Rd.Item("employeename")),
                                                  New logcompanyvehicle(_Rd.Item("CarID"), _Rd.Item("carnumber"), _Rd.Item("vehicleDescription")), _Rd.Item("logdate"),
                                                  New logactivity(0, _Rd.Item("Activity")),
                                                  _Rd.Item("logStamp"),
                                                  New destination(0, _Rd.Item("Startlocation")),
                                                  New destination(0, IIf(_Rd.Item("Destination") Is DBNull.Value, Nothing, _Rd.Item("Destination"))),
                                                  New User(_Rd.Item("userid")),
                                                  IIf(_Rd.Item("logDetails") Is DBNull.Value, "", _Rd.Item("logDetails")),
                                                  _Rd.Item("Billoflading"),
                                                  New client(_Rd.Item("clientID"), _Rd.Item("clientname"), , , , , , , , _Rd.Item("clientnumber")),
                                                  _Rd.Item("InternalVehicle"),
                                                  _Rd.Item("LogStatus"),
                                                  0,
                                                  _Rd.Item("DeliveryNote"),
                                                  ,
                                                  New yard(0, _Rd.Item("yardName")),
                                                  _Rd.Item("startOdometer"),
                                                  _Rd.Item("Amount"),
                                                  _Rd.Item("Tonnage"),
                                                  _Rd.Item("PackageDescription"),
                                                  _Rd.Item("Qty"),
                                                  New OceanMaster(_Rd.Item("OceanmasterID"), , , , , , , , , , , , , , , , , , , , , , , , , , , , _Rd.Item("jobType")))


                        ' Each row's LogBook is appended to the ArrList field.
                        ArrList.Add(NewLog)

                    End While
                    _Rd.Close()

                    Return ArrList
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
    ''' Lists the entries for this instance's client via SelectClientLogs; Customer must be set
    ''' before the call.
    ''' </summary>
    Public Function SelectClientLogs() As ArrayList

        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectClientLogs"

                    .Parameters.Clear()
                    ' A Nothing Customer makes this line throw, which the handler reports before
                    ' the method returns Nothing.
                    .Parameters.AddWithValue("pClientID", Customer.clientid)
                    _Rd = .ExecuteReader

                    While _Rd.Read

                        ' Employee carries only ID and name, the vehicle carries its number and
                        ' description but no ID, and NULL Destination and logDetails are mapped to
                        ' Nothing and "".
                        Dim NewLog As New LogBook(_Rd.Item("logID"), New employee(_Rd.Item("employeeid"), _Rd.Item("employeename")),
                                                  New logcompanyvehicle(, _Rd.Item("vehicleNumber"), , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , _Rd.Item("vehicleDescription")), _Rd.Item("logdate"),
                                                  New logactivity(0, _Rd.Item("Activity")),
                                                  _Rd.Item("logStamp"),
                                                  New destination(0, _Rd.Item("Startlocation")),
                                                  New destination(0, IIf(_Rd.Item("Destination") Is DBNull.Value, Nothing, _Rd.Item("Destination"))),
                                                  New User(_Rd.Item("userid")),
                                                  IIf(_Rd.Item("logDetails") Is DBNull.Value, "", _Rd.Item("logDetails")),
                                                  _Rd.Item("Billoflading"),
                                                  New client(_Rd.Item("ClientID"), _Rd.Item("Clientname"), , , , , , , _Rd.Item("Clientnumber")),
                                                  _Rd.Item("InternalVehicle"), ,
                                                  _Rd.Item("LogStatus"))


                        ArrList.Add(NewLog)

                    End While
                    _Rd.Close()

                    Return ArrList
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
    ''' Lists this client's transactions from selectInvoiceSubClientTransactions, including rate,
    ''' amount, tonnage, package and quantity.
    ''' </summary>
    Public Function SelectClientLogsToInvoice() As ArrayList

        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Customer must be set, since its clientid is the only filter sent.
                    .CommandText = "selectInvoiceSubClientTransactions"

                    .Parameters.Clear()
                    .Parameters.AddWithValue("pClientID", Customer.clientid)
                    _Rd = .ExecuteReader

                    While _Rd.Read

                        ' Start and destination names come from the OriginName and DestinationName
                        ' columns, with a NULL destination becoming Nothing. The activity and yard
                        ' are skipped, so logactivity and Yard stay Nothing; Internalvehicle is
                        ' passed True, and Invoiced and StartOdometer keep their defaults.
                        Dim NewLog As New LogBook(_Rd.Item("logID"), New employee(_Rd.Item("employeeid"), _Rd.Item("employeename")),
                                                  New logcompanyvehicle(, _Rd.Item("carNumber")), _Rd.Item("logdate"),
                                                  , _Rd.Item("logStamp"),
                                                  New destination(0, _Rd.Item("OriginName")),
                                                  New destination(0, IIf(_Rd.Item("DestinationName") Is DBNull.Value, Nothing, _Rd.Item("DestinationName"))),
                                                  New User(_Rd.Item("userid")),
                                                  IIf(_Rd.Item("logDetails") Is DBNull.Value, "", _Rd.Item("logDetails")),
                                                  _Rd.Item("Billoflading"),
                                                  New client(_Rd.Item("ClientID"), _Rd.Item("Clientname")), True, _Rd.Item("LogStatus"),
                                                  _Rd.Item("Rate"),
                                                  _Rd.Item("DeliveryNote"), , , ,
                                                  _Rd.Item("Amount"), _Rd.Item("Tonnage"), _Rd.Item("PackageDescription"), _Rd.Item("Qty"))


                        ArrList.Add(NewLog)

                    End While
                    _Rd.Close()

                    Return ArrList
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
    ''' Returns the rows of SelectClientLog for this instance's client and LogID, as a list.
    ''' </summary>
    Public Function SelectClientLog() As ArrayList

        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectClientLog"

                    .Parameters.Clear()
                    .Parameters.AddWithValue("pClientID", Customer.clientid)
                    ' Both Customer and LogID must be set; the client ID and the log ID are sent
                    ' together.
                    .Parameters.AddWithValue("pLogID", Me.LogID)
                    _Rd = .ExecuteReader

                    While _Rd.Read

                        ' Unlike SelectClientLogs, the vehicle keeps its VehicleID. NULL
                        ' Destination and logDetails are mapped to Nothing and "".
                        Dim NewLog As New LogBook(_Rd.Item("logID"), New employee(_Rd.Item("employeeid"), _Rd.Item("employeename")),
                                                  New logcompanyvehicle(_Rd.Item("VehicleID"), _Rd.Item("vehicleNumber"), , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , , _Rd.Item("VehicleDescription")), _Rd.Item("logdate"),
                                                  New logactivity(0, _Rd.Item("Activity")),
                                                  _Rd.Item("logStamp"),
                                                  New destination(0, _Rd.Item("Startlocation")),
                                                  New destination(0, IIf(_Rd.Item("Destination") Is DBNull.Value, Nothing, _Rd.Item("Destination"))),
                                                  New User(_Rd.Item("userid")),
                                                  IIf(_Rd.Item("logDetails") Is DBNull.Value, "", _Rd.Item("logDetails")),
                                                  _Rd.Item("Billoflading"),
                                                  New client(_Rd.Item("ClientID"), _Rd.Item("Clientname"), , , , , , , _Rd.Item("Clientnumber")),
                                                  _Rd.Item("InternalVehicle"), ,
                                                  _Rd.Item("LogStatus"))


                        ArrList.Add(NewLog)

                    End While
                    _Rd.Close()

                    Return ArrList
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
    ''' Deletes the entry whose ID is in LogID through DeleteDayLog; True means the procedure ran,
    ''' False that connect() failed or an exception occurred.
    ''' </summary>
    Public Function DeleteLog() As Boolean

        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "DeleteDayLog"

                    .Parameters.Clear()
                    ' Only LogID is sent, so no other property needs to be set.
                    .Parameters.AddWithValue("PLogID", Me.LogID)
                    .ExecuteNonQuery()
                    ' The Integer 1 converts to True for the Boolean return, and 0 converts to
                    ' False.
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try

        Return 0

    End Function

    ''' <summary>
    ''' Writes LogStatus to the logbook row with ID LogID using an inline parameterised UPDATE
    ''' instead of a stored procedure.
    ''' </summary>
    Public Function ChangeLogStatus() As Boolean
        Dim result As Integer = 0
        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    ' Switching CommandType to Text matters because _cm may still be set to
                    ' StoredProcedure from a previous call.
                    .CommandType = CommandType.Text
                    ' Values go in as @ parameters, not concatenated text, so a status containing
                    ' quotes is stored literally.
                    .CommandText = "Update logbook set LogStatus = @pLogStatus where logID = @pLogID"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@pLogStatus", Me.LogStatus)
                    .Parameters.AddWithValue("@pLogID", Me.LogID)
                    result = .ExecuteNonQuery()
                    ' True is returned once the statement runs; the connect-failure and exception
                    ' paths fall through to the final Return 0, which converts to False.
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try

        Return 0

    End Function


    ''' <summary>
    ''' Queries selectDayLog by employee ID.
    ''' </summary>
    Public Function SearchLog() As ArrayList

        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectDayLog"
                    .Parameters.Clear()
                    ' _employee must be set; a Nothing employee throws here and the handler
                    ' reports it.
                    .Parameters.AddWithValue("PemployeeID", _employee.employeeid)
                    _Rd = .ExecuteReader
                End With

                With _Rd
                    While .Read

                        Dim newlogshow As New LogBook

                        ArrList.Add(newlogshow)

                        Return ArrList
                    End While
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
    ''' Updates the entry through EditClientLog with the employee, vehicle, activity, locations,
    ''' user, text fields, internal flag, status and export flag. When connect() fails or an
    ''' exception occurs, execution reaches End Function and the Boolean default False is returned.
    ''' </summary>
    Public Function EditClientLog() As Boolean

        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "EditClientLog"

                    .Parameters.Clear()
                    ' Unlike EditLog, no client, rate, delivery note, yard or cargo values are
                    ' sent, so Customer, Yard and Oceanmaster may be Nothing here.
                    .Parameters.AddWithValue("PlogID", Me.LogID)
                    .Parameters.AddWithValue("PemployeeID", Me.myemployee.employeeid)
                    .Parameters.AddWithValue("PcarID", Me.companycar.vehicleid)
                    .Parameters.AddWithValue("PlogDate", Me.LogDate)
                    .Parameters.AddWithValue("PlogActivity", Me.logactivity.logactivityid)
                    .Parameters.AddWithValue("PlogStartLocationID", Me.Startlocation.destinationID)
                    .Parameters.AddWithValue("PlogDestLocationID", Me.Destinationlocation.destinationID)
                    .Parameters.AddWithValue("Puserid", Me.User.userid)
                    .Parameters.AddWithValue("PlogDetails", Me.LogDetails)
                    .Parameters.AddWithValue("PBilloflading", Me.Billoflading)
                    .Parameters.AddWithValue("PInternalvehicle", Me.Internalvehicle)
                    .Parameters.AddWithValue("plogStatus", Me.LogStatus)
                    .Parameters.AddWithValue("pExport", Me.Export)

                    .ExecuteNonQuery()
                    ' True means only that the procedure ran without an exception.
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Updates the entry through EditDayLogNew with every editable field, including billing and
    ''' cargo values. It returns True on success and the default False when connect() fails or an
    ''' exception occurs.
    ''' </summary>
    Public Function EditLog() As Boolean

        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "EditDayLogNew"

                    .Parameters.Clear()
                    ' LogID picks the row to update; every related object dereferenced below, from
                    ' myemployee through Yard and Oceanmaster, must be non-Nothing, or the handler
                    ' reports the exception and False is returned.
                    .Parameters.AddWithValue("PlogID", Me.LogID)
                    .Parameters.AddWithValue("PemployeeID", Me.myemployee.employeeid)
                    .Parameters.AddWithValue("PcarID", Me.companycar.vehicleid)
                    .Parameters.AddWithValue("PlogDate", Me.LogDate)
                    .Parameters.AddWithValue("PlogActivity", Me.logactivity.logactivityid)
                    .Parameters.AddWithValue("PlogStartLocationID", Me.Startlocation.destinationID)
                    .Parameters.AddWithValue("PlogDestLocationID", Me.Destinationlocation.destinationID)
                    .Parameters.AddWithValue("Puserid", Me.User.userid)
                    .Parameters.AddWithValue("PlogDetails", Me.LogDetails)
                    .Parameters.AddWithValue("PBilloflading", Me.Billoflading)
                    .Parameters.AddWithValue("PClientID", Me.Customer.clientid)
                    .Parameters.AddWithValue("PInternalvehicle", Me.Internalvehicle)
                    .Parameters.AddWithValue("plogStatus", Me.LogStatus)
                    .Parameters.AddWithValue("pRate", Me.Rate)
                    .Parameters.AddWithValue("pDeliveryNote", Me.DeliveryNote)
                    .Parameters.AddWithValue("pExport", Me.Export)
                    .Parameters.AddWithValue("pYardID", Me.Yard.yardid)
                    .Parameters.AddWithValue("pStartOdometer", Me.StartOdometer)
                    .Parameters.AddWithValue("pTonnage", Me.Tonnage)
                    .Parameters.AddWithValue("pAmount", Me.Amount)
                    .Parameters.AddWithValue("pPackageDescription", Me.PackageDescription)
                    .Parameters.AddWithValue("pQty", Me.Qty)
                    ' Job type is read from Oceanmaster, so an entry built without one, as in
                    ' AddLog's callers, cannot be saved through this method.
                    .Parameters.AddWithValue("pJobType", Me.Oceanmaster.JobType)

                    .ExecuteNonQuery()
                    ' True means only that the procedure ran without an exception.
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try

    End Function

End Class
