' Holds one booking and saves, changes, deletes and lists bookings through MySQL stored
' procedures, reading its inputs from its own properties, so callers set the needed properties
' before each call. Log book bookings go through SaveLogBooking and selectbookingbylogID. Loading
' bookings share one parameter set in AddLoadingParameters for add and edit, and are read back row
' by row in SelectLoadingBookings. Every public method follows the same pattern: check connect(),
' run a command on _cn, show any exception in a MsgBox, and turn failure into False, 0 or Nothing
' instead of rethrowing.
Imports MySql.Data.MySqlClient
''' <summary>
''' A booking: either the container counts booked and received on a log book entry, or a loading
''' booking with a shipping line (vessel, client, destination and the yard dates). Every database
''' method opens the shared connection through connect() and closes it in Finally.
''' </summary>
<Serializable()> Public Class booking
    ''' <summary>
    ''' Key sent as pbookingid by the edit, delete, print list and by-id methods. addLoadingBooking
    ''' overwrites it with the id read back from the database.
    ''' </summary>
    Private _bookingid As Integer
    Private _logBook As LogBook
    ''' <summary>
    ''' Decimal rather than Integer, so these counts go to and come from the database as decimals.
    ''' </summary>
    Private _NumberBooked As Decimal
    Private _NumberReceived As Decimal
    Private _user As User
    Private _bookingDate As Date
    Private _EndDate As Date
    Private _ShippingLine As shippingline
    Private _Vessel As vessel
    Private _client As client
    Private _BookingNumber As String
    ''' <summary>
    ''' Kept apart from _client: AddLoadingParameters sends the two ids as separate parameters,
    ''' pClientID and pMainClientID, and the list methods read them from separate columns.
    ''' </summary>
    Private _Mainclient As client
    Private _BookingStatus As String
    Private _BookingDetails As String
    Private _Destination As port
    Private _BookingCode As String
    Private _BookingCutOffDate As Date
    Private _ETD As Date
    Private _GateOpenDate As Date
    Private _GateCloseDate As Date

    Public Property bookingid() As Integer
        Get
            Return _bookingid
        End Get
        Set(ByVal value As Integer)
            _bookingid = value
        End Set
    End Property
    Public Property logBook() As LogBook
        Get
            Return _logBook
        End Get
        Set(ByVal value As LogBook)
            _logBook = value
        End Set
    End Property
    Public Property NumberBooked() As Decimal
        Get
            Return _NumberBooked
        End Get
        Set(ByVal value As Decimal)
            _NumberBooked = value
        End Set
    End Property
    Public Property NumberReceived() As Decimal
        Get
            Return _NumberReceived
        End Get
        Set(ByVal value As Decimal)
            _NumberReceived = value
        End Set
    End Property
    Public Property User() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property
    Public Property bookingDate() As Date
        Get
            Return _bookingDate
        End Get
        Set(ByVal value As Date)
            _bookingDate = value
        End Set
    End Property
    ''' <summary>
    ''' Last day of a log book booking: the log date plus the number of days booked.
    ''' </summary>
    Public Property EndDate() As Date
        Get
            Return _EndDate
        End Get
        Set(ByVal value As Date)
            _EndDate = value
        End Set
    End Property
    Public Property ShippingLine() As shippingline
        Get
            Return _ShippingLine
        End Get
        Set(ByVal value As shippingline)
            _ShippingLine = value
        End Set
    End Property
    Public Property Vessel() As vessel
        Get
            Return _Vessel
        End Get
        Set(ByVal value As vessel)
            _Vessel = value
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
    Public Property BookingNumber() As String
        Get
            Return _BookingNumber
        End Get
        Set(ByVal value As String)
            _BookingNumber = value
        End Set
    End Property
    Public Property Mainclient() As client
        Get
            Return _Mainclient
        End Get
        Set(ByVal value As client)
            _Mainclient = value
        End Set
    End Property
    Public Property BookingStatus() As String
        Get
            Return _BookingStatus
        End Get
        Set(ByVal value As String)
            _BookingStatus = value
        End Set
    End Property
    Public Property BookingDetails() As String
        Get
            Return _BookingDetails
        End Get
        Set(ByVal value As String)
            _BookingDetails = value
        End Set
    End Property
    Public Property Destination() As port
        Get
            Return _Destination
        End Get
        Set(ByVal value As port)
            _Destination = value
        End Set
    End Property
    ''' <summary>
    ''' Code the database gives a loading booking when addLoadingBooking saves it.
    ''' </summary>
    Public Property BookingCode() As String
        Get
            Return _BookingCode
        End Get
        Set(ByVal value As String)
            _BookingCode = value
        End Set
    End Property
    Public Property BookingCutOffDate() As Date
        Get
            Return _BookingCutOffDate
        End Get
        Set(ByVal value As Date)
            _BookingCutOffDate = value
        End Set
    End Property
    Public Property ETD() As Date
        Get
            Return _ETD
        End Get
        Set(ByVal value As Date)
            _ETD = value
        End Set
    End Property
    Public Property GateOpenDate() As Date
        Get
            Return _GateOpenDate
        End Get
        Set(ByVal value As Date)
            _GateOpenDate = value
        End Set
    End Property
    Public Property GateCloseDate() As Date
        Get
            Return _GateCloseDate
        End Get
        Set(ByVal value As Date)
            _GateCloseDate = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional, so New booking() gives id 0, zero counts, Date.MinValue dates,
    ''' empty strings and no log book, user, shipping line, vessel, clients or destination.
    ''' </summary>
    Public Sub New(Optional ByVal pbookingid As Integer = 0, Optional ByVal plogBook As LogBook = Nothing, Optional ByVal pNumberBooked As Decimal = 0,
                   Optional ByVal pNumberReceived As Decimal = 0, Optional ByVal pUser As User = Nothing, Optional ByVal pbookingDate As Date = Nothing,
                   Optional ByVal pEndDate As Date = Nothing, Optional ByVal pShippingLine As shippingline = Nothing, Optional ByVal pVessel As vessel = Nothing,
                   Optional ByVal pclient As client = Nothing, Optional ByVal pBookingNumber As String = "", Optional ByVal pMainclient As client = Nothing,
                   Optional ByVal pBookingStatus As String = "", Optional ByVal pBookingDetails As String = "", Optional ByVal pDestination As port = Nothing,
                   Optional ByVal pBookingCode As String = "", Optional ByVal pBookingCutOffDate As Date = Nothing, Optional ByVal pETD As Date = Nothing,
                   Optional ByVal pGateOpenDate As Date = Nothing, Optional ByVal pGateCloseDate As Date = Nothing)
        ' The parameter order matters: selectbookingbylogID and SelectLoadingBookings call this
        ' constructor by position, so inserting or reordering a parameter would shift their values
        ' into the wrong fields.
        _bookingid = pbookingid
        _logBook = plogBook
        _NumberBooked = pNumberBooked
        _NumberReceived = pNumberReceived
        _user = pUser
        _bookingDate = pbookingDate
        _EndDate = pEndDate
        _ShippingLine = pShippingLine
        _Vessel = pVessel
        _client = pclient
        _BookingNumber = pBookingNumber
        _Mainclient = pMainclient
        _BookingStatus = pBookingStatus
        _BookingDetails = pBookingDetails
        _Destination = pDestination
        _BookingCode = pBookingCode
        _BookingCutOffDate = pBookingCutOffDate
        _ETD = pETD
        _GateOpenDate = pGateOpenDate
        _GateCloseDate = pGateCloseDate
    End Sub

#Region "Log book bookings"
    ''' <summary>
    ''' Saves the counts and dates booked on the log book entry logBook, which must be set.
    ''' </summary>
    Public Function addbooking() As Boolean
        ' addbooking and editbooking differ only in the procedure name, so both procedures must
        ' accept the same five parameters that SaveLogBooking sends.
        Return SaveLogBooking("addbooking")
    End Function

    ''' <summary>
    ''' Updates the booking of the log book entry logBook; the row is found by the log id.
    ''' </summary>
    Public Function editbooking() As Boolean
        Return SaveLogBooking("editbooking")
    End Function

    ''' <summary>
    ''' Returns True only when ExecuteNonQuery completes. It returns False when connect() fails or
    ''' anything throws. A logBook of Nothing makes logBook.LogID throw inside the Try, so that case
    ''' ends in a MsgBox and False rather than an unhandled exception.
    ''' </summary>
    Private Function SaveLogBooking(ByVal procedure As String) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = procedure
                    .Parameters.AddWithValue("plogid", logBook.LogID)
                    .Parameters.AddWithValue("pNumberBooked", NumberBooked)
                    .Parameters.AddWithValue("pNumberReceived", NumberReceived)
                    .Parameters.AddWithValue("pBookingDate", bookingDate)
                    .Parameters.AddWithValue("pEndDate", EndDate)
                    .ExecuteNonQuery()
                    ' Returning from inside Try still runs Finally, so the connection is closed
                    ' before the caller sees True.
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' When connect() returns False, Connection is never assigned, and this check keeps
            ' Finally from calling Close on Nothing.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returns False, because the Try path returns and the Catch
        ' returns False itself.
        Return False
    End Function

    ''' <summary>
    ''' Lists the bookings of the log book entry logBook, which must be set. Nothing on failure.
    ''' </summary>
    Public Function selectbookingbylogID() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectbookingbylogid"
                    ' Only the log id is sent, so every booking on that log book entry comes back,
                    ' not just this instance's own row.
                    .Parameters.AddWithValue("plogid", logBook.LogID)
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim mylist As New ArrayList
                    While dr.Read
                        ' Each row fills only the first seven constructor arguments: id, a LogBook
                        ' built from logid alone, both counts, no user, and the two dates. The
                        ' loading fields keep their defaults.
                        mylist.Add(New booking(dr("bookingid"), New LogBook(dr("logid")), dr("NumberBooked"), dr("NumberReceived"), Nothing, dr("BookingDate"), dr("EndDate")))
                    End While
                    dr.Close()
                    ' Returns an empty list when there are no rows, so callers can tell "no
                    ' bookings" (empty list) apart from failure (Nothing).
                    Return mylist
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
#End Region

#Region "Loading bookings"
    ''' <summary>
    ''' Saves this loading booking and returns it with the bookingid and BookingCode the database
    ''' gave it, or Nothing when it was not saved. ShippingLine, Vessel, client, Mainclient and
    ''' Destination must be set; logBook may be Nothing.
    ''' </summary>
    Public Function addLoadingBooking() As booking
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addloadingbooking"
                    ' The shared parameters are added after CommandText. addloadingbooking
                    ' receives the same fourteen values that EditLoadingBooking sends, minus the
                    ' id.
                    AddLoadingParameters(cmd)
                    ' Uses ExecuteReader rather than ExecuteNonQuery because the procedure hands
                    ' back a row with the new bookingid and BookingCode.
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim saved As booking = Nothing
                    ' Only the first row is read. If the procedure returns no row, the method
                    ' returns Nothing and leaves bookingid and BookingCode as they were.
                    If dr.Read Then
                        bookingid = dr("bookingid")
                        ' A null code becomes an empty string. The Object that IIf returns is
                        ' converted to String implicitly when it is assigned.
                        BookingCode = IIf(dr("BookingCode") Is DBNull.Value, "", dr("BookingCode"))
                        ' The returned booking is this same instance, not a new one, so a caller
                        ' that keeps the original reference also sees the new id and code.
                        saved = Me
                    End If
                    dr.Close()
                    Return saved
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
    ''' Updates the loading booking bookingid with every value addLoadingBooking sends.
    ''' </summary>
    Public Function EditLoadingBooking() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editloadingbooking"
                    ' The id is added ahead of the shared set, so editloadingbooking takes one
                    ' parameter more than addloadingbooking.
                    .Parameters.AddWithValue("pbookingid", bookingid)
                    AddLoadingParameters(cmd)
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
    ''' Sends fourteen values. If ShippingLine, Vessel, client, Mainclient or Destination is
    ''' Nothing, the member access throws here, and the calling method's Catch shows it. Dates never
    ''' set go out as Date.MinValue.
    ''' </summary>
    Private Sub AddLoadingParameters(ByVal cmd As MySqlCommand)
        With cmd.Parameters
            .AddWithValue("pBookingNumber", BookingNumber)
            .AddWithValue("pShippingLineID", ShippingLine.shippinglineid)
            .AddWithValue("pVesselID", Vessel.vesselid)
            .AddWithValue("pClientID", client.clientid)
            .AddWithValue("pMainClientID", Mainclient.clientid)
            ' A loading booking need not belong to a log book entry. Without one, log id 0 is sent
            ' instead of dereferencing Nothing.
            .AddWithValue("pLogID", If(logBook Is Nothing, 0, logBook.LogID))
            .AddWithValue("pBookingStatus", BookingStatus)
            .AddWithValue("pBookingDetails", BookingDetails)
            .AddWithValue("pBookingDate", bookingDate)
            .AddWithValue("pDestinationID", Destination.portid)
            .AddWithValue("pBookingCutOffDate", BookingCutOffDate)
            .AddWithValue("pETD", ETD)
            .AddWithValue("pGateOpenDate", GateOpenDate)
            .AddWithValue("pGateCloseDate", GateCloseDate)
        End With
    End Sub

    ''' <summary>
    ''' Deletes the booking bookingid. Returns 1 when done, 0 when not.
    ''' </summary>
    Public Function deletebooking() As Integer
        Return DeleteBy("deletebooking")
    End Function

    ''' <summary>
    ''' Deletes the loading booking bookingid with the links of its shipment containers. Returns 1
    ''' when done, 0 when not.
    ''' </summary>
    Public Function deleteShipmentbooking() As Integer
        Return DeleteBy("deleteshipmentbooking")
    End Function

    ''' <summary>
    ''' Returns an Integer (1 or 0) rather than a Boolean. The 1 comes after ExecuteNonQuery without
    ''' looking at rows affected, so an id that matches no row still yields 1.
    ''' </summary>
    Private Function DeleteBy(ByVal procedure As String) As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = procedure
                    .Parameters.AddWithValue("pbookingid", bookingid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As MySqlException
            ' MySQL error 1451: other rows still reference this booking.
            If ex.Number = 1451 Then
                ' The MySqlException Catch sits before the general one, because VB takes the first
                ' matching Catch. Reversing them would send error 1451 to the generic message.
                MsgBox("booking in use", MsgBoxStyle.Critical, "Cannot delete")
            Else
                MsgBox(ex.Message)
            End If
        Catch ex As Exception
            ' Any other failure, such as connect() throwing, only shows its message and falls
            ' through to return 0.
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached both when connect() returns False and after either Catch, so callers cannot tell
        ' those cases apart.
        Return 0
    End Function

    ''' <summary>
    ''' Marks the booking bookingid as in (True) or out (False) of the print list.
    ''' </summary>
    Public Function SetPrintList(ByVal InOut As Boolean) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "setbookingprintlist"
                    .Parameters.AddWithValue("pbookingid", bookingid)
                    ' Sent as a Boolean; True puts the booking on the print list and False takes
                    ' it off.
                    .Parameters.AddWithValue("pInOut", InOut)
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
    ''' The loading booking bookingid, as a list of at most one.
    ''' </summary>
    Public Function selectbookingbyID() As ArrayList
        ' One name/value pair, so SelectLoadingBookings adds a single parameter.
        Return SelectLoadingBookings("selectloadingbookingbyid", "pbookingid", bookingid)
    End Function

    ''' <summary>
    ''' Same as selectbookingbyID.
    ''' </summary>
    Public Function SelectLoadingBookingByBookingID() As ArrayList
        Return selectbookingbyID()
    End Function

    ''' <summary>
    ''' Loading bookings whose status is still pending.
    ''' </summary>
    Public Function SelectLoadingAllPendingBookings() As ArrayList
        ' No pairs are passed, so nameValues is empty and the parameter loop in
        ' SelectLoadingBookings runs zero times (0 To -2).
        Return SelectLoadingBookings("selectloadingallpendingbookings")
    End Function

    ''' <summary>
    ''' Loading bookings of the main client Mainclient, which must be set.
    ''' </summary>
    Public Function SelectLoadingBookingByMainClient() As ArrayList
        ' Mainclient.clientid is evaluated before SelectLoadingBookings is entered. If Mainclient
        ' is Nothing, the exception is therefore thrown outside any Try and reaches the caller
        ' instead of a MsgBox.
        Return SelectLoadingBookings("selectloadingbookingbymainclient", "pmainclientid", Mainclient.clientid)
    End Function

    ''' <summary>
    ''' Loading bookings booked from datefrom to dateto, both days included.
    ''' </summary>
    Public Function SelectLoadingBookingByDate(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList
        ' Two pairs flatten to four items: names at indexes 0 and 2, values at 1 and 3.
        Return SelectLoadingBookings("selectloadingbookingbydate", "pdatefrom", datefrom, "pdateto", dateto)
    End Function

    ''' <summary>
    ''' Runs a loading booking list procedure with the name/value pairs given and builds one booking a
    ''' row. Nothing on failure.
    ''' </summary>
    Private Function SelectLoadingBookings(ByVal procedure As String, ByVal ParamArray nameValues() As Object) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = procedure
                    ' Walks the array in name/value pairs. With 4 items, i takes 0 and 2. With an
                    ' odd count such as 3, the loop runs 0 To 1 Step 2, so i is only 0 and the
                    ' last item is ignored.
                    For i As Integer = 0 To nameValues.Length - 2 Step 2
                        .Parameters.AddWithValue(CStr(nameValues(i)), nameValues(i + 1))
                    Next
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim mylist As New ArrayList
                    While dr.Read
                        ' Each row yields two client objects, one for the client and one for the
                        ' main client. Their numbers are set after construction, with a null
                        ' column becoming an empty string.
                        Dim bkclient As New client(dr("clientid"), dr("clientname"))
                        bkclient.clientnumber = IIf(dr("clientnumber") Is DBNull.Value, "", dr("clientnumber"))
                        Dim bkmainclient As New client(dr("mainclientid"), dr("mainclientname"))
                        bkmainclient.clientnumber = IIf(dr("mainclientnumber") Is DBNull.Value, "", dr("mainclientnumber"))
                        ' Built by position, with no log book, zero counts, no user and EndDate at
                        ' its default. Only BookingDetails and BookingCode are null-checked, so a
                        ' null in any other column read here makes the conversion throw, and the
                        ' method shows it and returns Nothing.
                        mylist.Add(New booking(dr("bookingid"), Nothing, 0, 0, Nothing, dr("BookingDate"), Nothing,
                                               New shippingline(dr("shippinglineid"), dr("shippinglinename")), New vessel(dr("vesselid"), dr("vesselname")),
                                               bkclient, dr("BookingNumber"), bkmainclient, dr("BookingStatus"), IIf(dr("BookingDetails") Is DBNull.Value, "", dr("BookingDetails")),
                                               New port(dr("destinationid"), dr("destinationname")), IIf(dr("BookingCode") Is DBNull.Value, "", dr("BookingCode")),
                                               dr("BookingCutOffDate"), dr("ETD"), dr("GateOpenDate"), dr("GateCloseDate")))
                    End While
                    dr.Close()
                    ' As in selectbookingbylogID, no rows give an empty list, while Nothing is
                    ' kept for a failed connection or exception.
                    Return mylist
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
#End Region
End Class
