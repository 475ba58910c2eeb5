' Represents one vehicle transport job and moves it to and from MySQL through stored procedures.
' The constructor fills auto-implemented properties that link the job to a log book, company
' vehicle, driver, yard, client, container and booking. The write methods send those linked
' objects' IDs as procedure parameters, and the read methods turn each result row back into
' jobVehicle objects in an ArrayList. Each method calls connect(), points the shared command at
' _cn, runs a stored procedure, shows any exception in a message box instead of throwing, and
' closes the connection in Finally. Query filters come from properties set beforehand, such as
' logBook, Container or Myclient.
Imports MySql.Data.MySqlClient

<Serializable()>
Public Class jobVehicle
    ''' <summary>
    ''' One command object is reused by every method of this instance, and its Parameters collection
    ''' persists between calls, so the methods that send parameters clear it before adding their
    ''' own.
    ''' </summary>
    Dim _cm As New MySqlCommand
    ''' <summary>
    ''' Every argument is optional, so New jobVehicle() yields a job with ID 0, empty strings,
    ''' JobDone False and Nothing for every linked object. An omitted date becomes Date.MinValue,
    ''' which is then what the add and edit methods send as pVehicleJobDate.
    ''' </summary>
    Sub New(Optional ByVal pjobVehicleID As Integer = 0, _
            Optional ByVal plogBook As LogBook = Nothing, _
                 Optional ByVal pvehicle As logcompanyvehicle = Nothing, _
            Optional ByVal pdriver As employee = Nothing, _
                  Optional ByVal puser As User = Nothing, _
            Optional ByVal pYard As yard = Nothing, _
            Optional ByVal pclient As client = Nothing, _
            Optional ByVal pDirection As String = "", _
            Optional ByVal pvehiclejobDate As Date = Nothing, _
            Optional ByVal pContainer As shipmentcontainer = Nothing, _
            Optional ByVal pDestinationType As String = "", _
            Optional ByVal pBooking As booking = Nothing, _
            Optional ByVal pJobDone As Boolean = False)


        jobVehicleid = pjobVehicleID
        vehicle = pvehicle
        logBook = plogBook
        driver = pdriver
        Myclient = pclient
        vehiclejobDate = pvehiclejobDate
        Direction = pDirection
        User = puser
        yard = pYard
        Container = pContainer
        DestinationType = pDestinationType
        Booking = pBooking
        JobDone = pJobDone
    End Sub

    ''' <summary>
    ''' Inserts the job through addlogvehicle. Myclient, vehicle, driver, yard, logBook, Container
    ''' and Booking must all be set, because a Nothing one raises NullReferenceException while
    ''' parameters are built; the Catch turns that into a message box and False. Returns True once
    ''' the procedure ran, and False when connect() fails.
    ''' </summary>
    Public Function addjobVehicle() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addlogvehicle"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pclientID", Myclient.clientid)
                    .Parameters.AddWithValue("pvehicleID", vehicle.vehicleid)
                    ' The registration and driver name are sent alongside their IDs, so the
                    ' procedure receives both the key and the text for vehicle and driver.
                    .Parameters.AddWithValue("pvehicle", vehicle.VehicleReg)
                    .Parameters.AddWithValue("pDriverID", driver.employeeid)
                    .Parameters.AddWithValue("pDriver", driver.Name)
                    .Parameters.AddWithValue("pYardID", yard.yardid)
                    .Parameters.AddWithValue("plogID", logBook.LogID)
                    .Parameters.AddWithValue("pDirection", Direction)
                    .Parameters.AddWithValue("pVehicleJobDate", vehiclejobDate)
                    .Parameters.AddWithValue("pContainerID", Container.shipmentcontainerid)
                    .Parameters.AddWithValue("pDestinationType", DestinationType)
                    .Parameters.AddWithValue("pBookingID", Booking.bookingid)
                    .Parameters.AddWithValue("pJobDone", JobDone)
                     
                    ' The affected-row count is discarded, so True only means that no exception
                    ' was raised, not that a row was written.
                    .ExecuteNonQuery()
                End With
                ' The Finally block still runs after this Return, so the connection is closed
                ' before the caller receives True.
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            With _cm
                ' Clearing here as well as before adding leaves the shared command with no
                ' parameters from this insert for the next method that uses it.
                .Parameters.Clear()
                If .Connection IsNot Nothing Then .Connection.Close()
            End With
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Variant of addjobVehicle for jobs tied to a shipyard container: it calls
    ''' addlogvehicleToShipyard and adds the origin text and yard container ID taken from the
    ''' arguments. Unlike addjobVehicle it sends no registration, no driver name and no JobDone. The
    ''' same non-Nothing requirements on linked objects and the same True/False rules apply.
    ''' </summary>
    Public Function addjobVehicletoShipyard(Orig As String, yardContID As Integer) As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addlogvehicleToShipyard"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pclientID", Myclient.clientid)
                    .Parameters.AddWithValue("pvehicleID", vehicle.vehicleid)
                    .Parameters.AddWithValue("pDriverID", driver.employeeid)
                    .Parameters.AddWithValue("pYardID", yard.yardid)
                    .Parameters.AddWithValue("plogID", logBook.LogID)
                    .Parameters.AddWithValue("pDirection", Direction)
                    .Parameters.AddWithValue("pVehicleJobDate", vehiclejobDate)
                    .Parameters.AddWithValue("pContainerID", Container.shipmentcontainerid)
                    .Parameters.AddWithValue("pDestinationType", DestinationType)
                    .Parameters.AddWithValue("pBookingID", Booking.bookingid)
                    .Parameters.AddWithValue("pOrigin", Orig)
                    .Parameters.AddWithValue("pYardContainerID", yardContID)

                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            With _cm
                .Parameters.Clear()
                If .Connection IsNot Nothing Then .Connection.Close()
            End With
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Runs selectunpaidjobVehicles, adding no parameters, and returns one jobVehicle per result
    ''' row. Each entry is built with the parameterless constructor, so it holds constructor
    ''' defaults rather than the row's column values. Returns Nothing on error or when connect()
    ''' fails.
    ''' </summary>
    Public Function selectunpaidjobVehicles() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectunpaidjobVehicles"
                    ' A MySQL connection allows only one open reader, so the reader is closed
                    ' after the loop and the connection is then closed in Finally.
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim jobVehicleList As New ArrayList
                    While dr.Read
                        Dim jVehicle As New jobVehicle
                        jobVehicleList.Add(jVehicle)
                    End While
                    dr.Close()
                    Return jobVehicleList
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
    ''' Same pattern as selectunpaidjobVehicles, against selectpaidunpaidjobVehicles: one default
    ''' jobVehicle per row, and Nothing on error or failed connection.
    ''' </summary>
    Public Function selectpaidunpaidjobVehicles() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpaidunpaidjobVehicles"
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim jobVehicleList As New ArrayList
                    While dr.Read
                        Dim jVehicle As New jobVehicle
                        jobVehicleList.Add(jVehicle)
                    End While
                    dr.Close()
                    Return jobVehicleList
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
    ''' Fetches jobs for the range given by the two dates, which are passed as pdatefrom and
    ''' pdateto. Unlike the other readers, the Catch shows a titled message box without returning,
    ''' so control falls through to the final Return Nothing.
    ''' </summary>
    Public Function selectjobVehicleList(adate1 As Date, adate2 As Date) As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectjobVehicleList"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pdatefrom", adate1)
                    .Parameters.AddWithValue("pdateto", adate2)
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim jobVehicleList As New ArrayList
                    While dr.Read
                        Dim jVehicle As New jobVehicle(dr("jobVehicleid"), dr("jobVehiclebalance"), dr("vehicle"), dr("vendor"), dr("vendortype"))
                        jobVehicleList.Add(jVehicle)
                    End While
                    dr.Close()
                    Return jobVehicleList
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "jobVehicle List")
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Runs selectvendors4payment. Like the other parameterless readers, it returns a list whose
    ''' length equals the row count and whose entries are default jobVehicle objects.
    ''' </summary>
    Public Function selectvendors4payment() As ArrayList

        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectvendors4payment"
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim jobVehicleList As New ArrayList
                    While dr.Read
                        Dim jVehicle As New jobVehicle
                        jobVehicleList.Add(jVehicle)
                    End While
                    dr.Close()
                    Return jobVehicleList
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
    ''' Updates the stored job identified by jobVehicleid through editlogvehicle, rewriting its
    ''' client, vehicle, driver, yard, log, direction, date, container and done flag. Booking and
    ''' DestinationType are not sent, so changes to them on the object are not saved here. It needs
    ''' the same linked objects as addjobVehicle, except Booking.
    ''' </summary>
    Public Function editjobVehicle() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editlogvehicle"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pclientID", Myclient.clientid)
                    .Parameters.AddWithValue("pvehicleID", vehicle.vehicleid)
                    .Parameters.AddWithValue("pvehicle", vehicle.VehicleReg)
                    .Parameters.AddWithValue("pDriverID", driver.employeeid)
                    .Parameters.AddWithValue("pDriver", driver.Name)

                    .Parameters.AddWithValue("pYardID", yard.yardid)
                    .Parameters.AddWithValue("plogID", logBook.LogID)
                    .Parameters.AddWithValue("pDirection", Direction)
                    .Parameters.AddWithValue("pVehicleJobDate", vehiclejobDate)
                    .Parameters.AddWithValue("pContainerID", Container.shipmentcontainerid)
                    ' This key selects the row to update. It is 0 when the instance was
                    ' constructed without an ID.
                    .Parameters.AddWithValue("pVehicleJobID", jobVehicleid)
                    .Parameters.AddWithValue("pJobDone", JobDone)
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
    ''' Its bookingid is read only by the two add methods; editjobVehicle leaves it out, and the
    ''' log-based readers set it to Nothing.
    ''' </summary>
    Property Booking() As booking

    ''' <summary>
    ''' Free text sent only by the two add methods; every row-based reader sets it to an empty
    ''' string.
    ''' </summary>
    Property DestinationType() As String
    ''' <summary>
    ''' Updates only the done flag of the job with this jobVehicleid. It reads no linked objects, so
    ''' an instance built with just an ID and JobDone is enough.
    ''' </summary>
    Public Function editlogvehicleJobDone() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editlogvehicleJobDone"

                    .Parameters.Clear()
                    .Parameters.AddWithValue("pVehicleJobID", jobVehicleid)
                    .Parameters.AddWithValue("pJobDone", JobDone)
                    .ExecuteNonQuery()
                End With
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
    ''' Loads the jobs of the log whose ID is logBook.LogID via selectJobTransportVehicles, so
    ''' logBook must be set first. Each row rebuilds the linked objects from ID and name columns,
    ''' while User and Booking stay Nothing and DestinationType is empty. A DBNull in a column
    ''' converted to a number, date or Boolean throws, which ends the whole load with a message box
    ''' and Nothing.
    ''' </summary>
    Public Function selectjobVehiclebylogID() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandText = "selectJobTransportVehicles"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.Clear()
                    With .Parameters
                        .AddWithValue("pLogID", logBook.LogID)

                    End With
                    Dim logList As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    While dr.Read
                        ' Arguments follow the constructor's order: ID, log book, vehicle, driver,
                        ' user, yard, client, direction, date, container, destination type,
                        ' booking and done flag.
                        Dim log As New jobVehicle(dr("VehicleJobID"), New LogBook(dr("logID")), New logcompanyvehicle(dr("VehicleID"), dr("CarNumber")),
                                                  New employee(dr("driverID"), dr("EmployeeName")),
                                                  Nothing, New yard(dr("YardID"), dr("YardName")),
                                      New client(dr("ClientID"), dr("ClientName")), dr("Direction"), dr("VehicleJobDate"),
                                      New shipmentcontainer(dr("ContainerID"), Nothing, dr("ContainerNumber")), "", Nothing, dr("JobDone"))
                        logList.Add(log)
                    End While
                    dr.Close()
                    Return logList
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
    ''' Uses the same row mapping as selectjobVehiclebylogID but narrows it to one container within
    ''' the log, so both logBook and Container must be set beforehand.
    ''' </summary>
    Public Function selectjobVehiclebyContainerID() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandText = "selectJobTransportVehiclebyContainerID"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.Clear()
                    With .Parameters
                        .AddWithValue("pLogID", logBook.LogID)
                        .AddWithValue("pContainerID", Container.shipmentcontainerid)
                    End With
                    Dim logList As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    While dr.Read
                        Dim log As New jobVehicle(dr("VehicleJobID"), New LogBook(dr("logID")), New logcompanyvehicle(dr("VehicleID"), dr("CarNumber")),
                                                  New employee(dr("driverID"), dr("EmployeeName")),
                                                  Nothing, New yard(dr("YardID"), dr("YardName")),
                                      New client(dr("ClientID"), dr("ClientName")), dr("Direction"), dr("VehicleJobDate"),
                                      New shipmentcontainer(dr("ContainerID"), Nothing, dr("ContainerNumber")), "", Nothing, dr("JobDone"))
                        logList.Add(log)
                    End While
                    dr.Close()
                    Return logList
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
    ''' Lists the containers of the booked client whose ID is Myclient.clientid, using
    ''' SelectjobVehiclebyBookedClientID. Rows describe containers rather than saved jobs:
    ''' jobVehicleid is 0, vehicle and driver are new empty objects, and JobDone is False. The
    ''' booking carries its own client from BookedClientID, kept apart from the job's client built
    ''' from ClientID.
    ''' </summary>
    Public Function LoadjobVehiclebyClientID() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandText = "SelectjobVehiclebyBookedClientID"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.Clear()
                    With .Parameters
                        .AddWithValue("pClientID", Myclient.clientid)
                    End With
                    Dim logList As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    While dr.Read
                        ' The yardContainerStatus column goes into the container's eighth
                        ' constructor argument, and the loading booking is keyed by
                        ' LoadingBookingID.
                        Dim log As New jobVehicle(0, New LogBook(dr("logID")), New logcompanyvehicle,
                                                  New employee,
                                                  Nothing, New yard(dr("YardID"), dr("YardName")),
                                      New client(dr("ClientID"), dr("ClientName")), "", Nothing,
                                      New shipmentcontainer(dr("ContainerID"), Nothing, dr("ContainerNumber"), "", 0, Nothing, "", dr("yardContainerStatus")), "", New booking(dr("LoadingBookingID"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                                                        New client(dr("BookedClientID"), dr("BookedClientName")), "", Nothing, "", "", Nothing,
                                                        Nothing, Nothing), False)
                        logList.Add(log)
                    End While
                    dr.Close()
                    Return logList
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
    ''' Lists containers for the log logBook.LogID through LoadExportjobContainers. It maps rows
    ''' like LoadjobVehiclebyClientID, except that the container status comes from ContainerStatus
    ''' and the booking holds LoadingBookingNumber instead of a booked client.
    ''' </summary>
    Public Function LoadExportjobContainers() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandText = "LoadExportjobContainers"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.Clear()
                    With .Parameters
                        .AddWithValue("pLogID", logBook.LogID)

                    End With
                    Dim logList As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    While dr.Read
                        Dim log As New jobVehicle(0, New LogBook(dr("logID")), New logcompanyvehicle,
                                                  New employee,
                                                  Nothing, New yard(dr("YardID"), dr("YardName")),
                                      New client(dr("ClientID"), dr("ClientName")), "", Nothing,
                                      New shipmentcontainer(dr("ContainerID"), Nothing, dr("ContainerNumber"), "", 0, Nothing, "", dr("ContainerStatus")), "", New booking(dr("LoadingBookingID"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                                                        dr("LoadingBookingNumber"), Nothing, "", "", Nothing,
                                                        Nothing, Nothing, Nothing, Nothing, Nothing), False)
                        logList.Add(log)
                    End While
                    dr.Close()
                    Return logList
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
    ''' Sends logBook.LogID as pexpenseid to selectPettyCashjobVehicle, so logBook must be set
    ''' first. Returns one default jobVehicle per row, or Nothing on error or failed connection.
    ''' </summary>
    Public Function selectjobVehiclebyid() As ArrayList
        Try
            If connect() Then
                With _cm

                    .Connection = _cn
                    .CommandText = "selectPettyCashjobVehicle"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.Clear()
                    With .Parameters
                        .AddWithValue("pexpenseid", logBook.LogID)
                    End With
                    Dim pettycashList As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    While dr.Read
                        Dim expense As New jobVehicle
                        pettycashList.Add(expense)
                    End While
                    dr.Close()
                    Return pettycashList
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
    ''' Deletes the job given by jobVehicleid through deletejobVehicle and also passes the container
    ''' ID, so Container must be set. If connect() fails, no Return is reached and the function
    ''' yields the Boolean default, False.
    ''' </summary>
    Public Function deletejobVehicle() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletejobVehicle"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pVehicleJobID", jobVehicleid)
                    .Parameters.AddWithValue("pContainerID", Container.shipmentcontainerid)
                    
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function





    ''' <summary>
    ''' Sent by addjobVehicle, editjobVehicle and editlogvehicleJobDone. The log-based readers fill
    ''' it from the JobDone column, and the container readers set it to False.
    ''' </summary>
    Property JobDone As Boolean

    ''' <summary>
    ''' Its shipmentcontainerid is a parameter of the add, edit and delete methods and of the
    ''' by-container query.
    ''' </summary>
    Property Container() As shipmentcontainer

    Property User() As User

    Property yard() As yard

    ''' <summary>
    ''' Key used by editjobVehicle, editlogvehicleJobDone and deletejobVehicle. addjobVehicle does
    ''' not send it, and rows loaded by the container readers set it to 0.
    ''' </summary>
    Property jobVehicleid() As Integer

    Property vehicle() As logcompanyvehicle
    Property Direction() As String

    ''' <summary>
    ''' Its LogID is written by the add and edit methods and serves as the filter of the log-based
    ''' queries.
    ''' </summary>
    Property logBook() As LogBook

    Property driver() As employee

    ''' <summary>
    ''' Its clientid is written on add and edit, and it is the filter of LoadjobVehiclebyClientID.
    ''' </summary>
    Property Myclient() As client


    ''' <summary>
    ''' When never assigned this holds Date.MinValue rather than a null, because Date is a value
    ''' type.
    ''' </summary>
    Property vehiclejobDate() As Date

End Class
