' Links a company vehicle to a sticker, with expiry and renewal dates, a details text and a
' finished flag, and maps that link onto MySQL stored procedures. Each data method builds its own
' MySqlCommand and runs it only when connect() returns True. In Finally it closes the attached
' connection and disposes the command. Each select method reads every row into a new
' vehiclesticker that wraps a new logcompanyvehicle and logsticker, and returns them in an
' ArrayList. An empty list means no rows matched, while Nothing means connect() failed or an
' exception was caught. Add and edit send the current property values, so those properties must be
' filled before the call.
Imports MySql.Data.MySqlClient

<Serializable()> Public Class vehiclesticker
    ''' <summary>
    ''' Int16, so an identifier read back from a row must fit in -32768 to 32767. A larger value
    ''' makes the conversion in the select methods throw, and they return Nothing.
    ''' </summary>
    Private _vehiclestickerid As Int16
    Private _logcompanyvehicle As logcompanyvehicle
    Private _logsticker As logsticker
    Private _expirydate As Date
    Private _lastreneweddate As Date
    ''' <summary>
    ''' None of the select methods pass this argument, so rows read back leave it Nothing, and no
    ''' procedure call in this class sends it.
    ''' </summary>
    Private _lastrenewedby As employee
    Private _details As String
    Private _itemFinished As Int16

    Public Property vehicleStickerID() As Int16
        Get
            Return _vehiclestickerid
        End Get
        Set(ByVal pStickerID As Int16)
            _vehiclestickerid = pStickerID
        End Set
    End Property
    Public Property logcompanyvehicle() As logcompanyvehicle
        Get
            Return _logcompanyvehicle
        End Get
        Set(ByVal value As logcompanyvehicle)
            _logcompanyvehicle = value
        End Set
    End Property

    Public Property expirydate() As Date
        Get
            Return _expirydate
        End Get
        Set(ByVal value As Date)
            _expirydate = value
        End Set
    End Property

    Public Property logsticker() As logsticker
        Get
            Return _logsticker
        End Get
        Set(ByVal value As logsticker)
            _logsticker = value
        End Set
    End Property

    Public Property LastRenewedBy() As employee
        Get
            Return (_lastrenewedby)
        End Get
        Set(ByVal value As employee)
            _lastrenewedby = value
        End Set
    End Property
    Public Property LastRenewedDate() As Date
        Get
            Return (_lastreneweddate)
        End Get
        Set(ByVal value As Date)
            _lastreneweddate = value
        End Set
    End Property
    ''' <summary>
    ''' Both the getter and the setter upper-case the text, so "new tag" is stored and returned as
    ''' "NEW TAG". The setter calls ToUpper on its value, so the value must not be Nothing. The
    ''' constructor's default of a single space keeps _details non-null for the getter.
    ''' </summary>
    Public Property Details() As String
        Get
            Return (_details.ToUpper)
        End Get
        Set(ByVal value As String)
            _details = value.ToUpper
        End Set
    End Property

    ''' <summary>
    ''' Only editlogcompanyvehiclelogsticker sends this value to the database;
    ''' addlogcompanyvehiclelogsticker does not pass it.
    ''' </summary>
    Public Property ItemFinished() As Int16
        Get
            Return (_itemFinished)
        End Get
        Set(ByVal value As Int16)
            _itemFinished = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional, and an omitted Date argument becomes Date.MinValue. Details and
    ''' ItemFinished go through their property setters, so Details is upper-cased on the way in; the
    ''' other fields are stored as given. The select methods pass the first six arguments by
    ''' position and ItemFinished by name, so reordering these parameters would shift row values
    ''' into the wrong fields.
    ''' </summary>
    Public Sub New(Optional ByVal pStickerID As Int16 = 0, Optional ByVal plogcompanyvehicle As logcompanyvehicle = Nothing, Optional ByVal plogsticker As logsticker = Nothing, Optional ByVal pexpirydate As Date = Nothing, Optional ByVal pLastRenewedDate As Date = Nothing, Optional ByVal pDetails As String = " ", Optional ByVal pLastRenewedby As employee = Nothing, Optional ByVal pItemFinished As Int16 = 0)
        _vehiclestickerid = pStickerID
        _logcompanyvehicle = plogcompanyvehicle
        _logsticker = plogsticker
        _expirydate = pexpirydate
        _lastreneweddate = pLastRenewedDate
        _lastrenewedby = pLastRenewedby

        Me.ItemFinished() = pItemFinished
        Me.Details() = pDetails


    End Sub

    ''' <summary>
    ''' Inserts this link through addcompanyvehiclesticker, using the vehicle's vehicleid and the
    ''' sticker's stickerid, so logcompanyvehicle and logsticker must both be set first. Returns
    ''' True after the call runs. Returns False when connect() fails or any exception is raised, and
    ''' an exception is also shown to the user with MsgBox.
    ''' </summary>
    Public Function addlogcompanyvehiclelogsticker() As Boolean
        Dim _cm As New MySql.Data.MySqlClient.MySqlCommand
        Dim textInfo As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo

        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addcompanyvehiclesticker"
                    .Parameters.AddWithValue("PcompanyvehicleID", Me.logcompanyvehicle.vehicleid)
                    .Parameters.AddWithValue("pstickerid", Me.logsticker.stickerid)
                    .Parameters.AddWithValue("pexpirydate", Me.expirydate)
                    .Parameters.AddWithValue("pLastRenewedDate", Me.LastRenewedDate)
                    .Parameters.AddWithValue("pDetails", Me.Details)
                    ' The affected-row count is not read, so True only means that no exception
                    ' occurred.
                    .ExecuteNonQuery()
                End With
                Return True

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Connection is assigned only after connect() returns True, so this test skips closing
            ' when no connection was attached. Finally runs even when the Try has already reached
            ' Return True.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Lists the stickers of one vehicle by passing Me.logcompanyvehicle.vehicleid. If
    ''' logcompanyvehicle is Nothing, the resulting exception is swallowed by the empty Catch and
    ''' Nothing is returned.
    ''' </summary>
    Public Function selectlogcompanyvehiclelogsticker() As ArrayList
        Dim _cm As New MySql.Data.MySqlClient.MySqlCommand
        Dim _dr As MySql.Data.MySqlClient.MySqlDataReader
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectlogcompanyvehiclestickers"
                    .Parameters.AddWithValue("pVehicleID", Me.logcompanyvehicle.vehicleid)
                    _dr = .ExecuteReader
                    Dim _selectlogcompanyvehiclelogsticker As vehiclesticker
                    Dim _selectlogcompanyvehiclelogstickers As ArrayList
                    _selectlogcompanyvehiclelogstickers = New ArrayList
                    While _dr.Read
                        ' Each _dr.Item value is an Object converted to the constructor's
                        ' parameter type. A value that cannot convert throws, which stops the
                        ' loop, so the method returns Nothing rather than a partial list. The run
                        ' of empty commas skips optional parameters of logcompanyvehicle so that
                        ' vehicleDescription lands on a later one, and the count must match that
                        ' constructor's parameter order.
                        _selectlogcompanyvehiclelogsticker = New vehiclesticker(_dr.Item("vehiclestickerid"), New logcompanyvehicle(_dr.Item("VehicleID"), _dr.Item("carNumber"),,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,, _dr.Item("vehicleDescription")), New logsticker(_dr.Item("stickerid"), _dr.Item("stickername")), _dr.Item("expirydate"), _dr.Item("lastrenewedDate"), _dr.Item("Details"), pItemFinished:=_dr.Item("ItemFinished"))
                        _selectlogcompanyvehiclelogstickers.Add(_selectlogcompanyvehiclelogsticker)
                    End While
                    ' A query with no rows still reaches this point and returns an empty
                    ' ArrayList, unlike the Nothing returned after a failure.
                    _dr.Close()
                    Return _selectlogcompanyvehiclelogstickers
                End With
            End If

        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Uses the same row mapping as the per-vehicle select. The selectAllcompanyvehiclestickers
    ''' procedure takes no parameters, so no property needs to be set beforehand.
    ''' </summary>
    Public Function selectAllcompanyvehiclelogsticker() As ArrayList
        Dim _cm As New MySql.Data.MySqlClient.MySqlCommand
        Dim _dr As MySql.Data.MySqlClient.MySqlDataReader
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectAllcompanyvehiclestickers"
                    _dr = .ExecuteReader
                    Dim _selectlogcompanyvehiclelogsticker As vehiclesticker
                    Dim _selectlogcompanyvehiclelogstickers As ArrayList
                    _selectlogcompanyvehiclelogstickers = New ArrayList
                    While _dr.Read
                        _selectlogcompanyvehiclelogsticker = New vehiclesticker(_dr.Item("vehiclestickerid"), New logcompanyvehicle(_dr.Item("VehicleID"), _dr.Item("carNumber"),,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,, _dr.Item("vehicleDescription")), New logsticker(_dr.Item("stickerid"), _dr.Item("stickername")), _dr.Item("expirydate"), _dr.Item("lastrenewedDate"), _dr.Item("Details"), pItemFinished:=_dr.Item("ItemFinished"))
                        _selectlogcompanyvehiclelogstickers.Add(_selectlogcompanyvehiclelogsticker)
                    End While
                    _dr.Close()
                    Return _selectlogcompanyvehiclelogstickers
                End With
            End If

        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Passes d1 and d2 unchanged as pdate1 and pdate2. How they bound the result, and whether the
    ''' ends are included, is decided by the stored procedure. Rows from this procedure must carry a
    ''' carID column where the other selects read VehicleID.
    ''' </summary>
    Public Function selectlogcompanyvehiclelogstickerByDate(ByVal d1 As Date, ByVal d2 As Date) As ArrayList
        Dim _cm As New MySql.Data.MySqlClient.MySqlCommand
        Dim _dr As MySql.Data.MySqlClient.MySqlDataReader
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectlogcompanyvehiclestickersByDate"
                    .Parameters.AddWithValue("pdate1", d1)
                    .Parameters.AddWithValue("pdate2", d2)
                    _dr = .ExecuteReader
                    Dim _selectlogcompanyvehiclelogsticker As vehiclesticker
                    Dim _selectlogcompanyvehiclelogstickers As ArrayList
                    _selectlogcompanyvehiclelogstickers = New ArrayList
                    While _dr.Read
                        _selectlogcompanyvehiclelogsticker = New vehiclesticker(_dr.Item("vehiclestickerid"), New logcompanyvehicle(_dr.Item("carID"), _dr.Item("carNumber"),,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,, _dr.Item("vehicleDescription")), New logsticker(_dr.Item("stickerid"), _dr.Item("stickername")), _dr.Item("expirydate"), _dr.Item("lastrenewedDate"), _dr.Item("Details"), pItemFinished:=_dr.Item("ItemFinished"))
                        _selectlogcompanyvehiclelogstickers.Add(_selectlogcompanyvehiclelogsticker)
                    End While
                    _dr.Close()
                    Return _selectlogcompanyvehiclelogstickers
                End With
            End If

        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Looks up rows by this instance's vehicleStickerID, yet still returns a list, so an ID with
    ''' no match gives an empty list. It reads its own column names, VehicleID and Vehiclenumber.
    ''' Check the comma run against logcompanyvehicle's parameter order when editing it.
    ''' </summary>
    Public Function selectlogcompanyvehiclelogstickerID() As ArrayList
        Dim _cm As New MySql.Data.MySqlClient.MySqlCommand
        Dim _dr As MySql.Data.MySqlClient.MySqlDataReader
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectlogcompanyvehiclestickersByID"
                    .Parameters.AddWithValue("pStickerID", vehicleStickerID)
                    _dr = .ExecuteReader
                    Dim _selectlogcompanyvehiclelogsticker As vehiclesticker
                    Dim _selectlogcompanyvehiclelogstickers As ArrayList
                    _selectlogcompanyvehiclelogstickers = New ArrayList
                    While _dr.Read


                        _selectlogcompanyvehiclelogsticker = New vehiclesticker(_dr.Item("vehiclestickerid"),
                                           New logcompanyvehicle(_dr.Item("VehicleID"), _dr.Item("Vehiclenumber"),,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,,, _dr.Item("vehicleDescription")),
                                           New logsticker(_dr.Item("stickerid"), _dr.Item("stickername")), _dr.Item("expirydate"), _dr.Item("lastrenewedDate"), _dr.Item("Details"), pItemFinished:=_dr.Item("ItemFinished"))

                        _selectlogcompanyvehiclelogstickers.Add(_selectlogcompanyvehiclelogsticker)
                    End While
                    _dr.Close()
                    Return _selectlogcompanyvehiclelogstickers
                End With
            End If

        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Builds each logcompanyvehicle from only three positional values, so vehicleDescription fills
    ''' that constructor's third parameter here, not the later position used in the per-vehicle
    ''' select. The columns read are carID and carNumber.
    ''' </summary>
    Public Function selectAllVehicleStickers() As ArrayList
        Dim _cm As New MySql.Data.MySqlClient.MySqlCommand
        Dim _dr As MySql.Data.MySqlClient.MySqlDataReader
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectAllVehicleStickers"
                    _dr = .ExecuteReader
                    Dim _selectlogcompanyvehiclelogsticker As vehiclesticker
                    Dim _selectlogcompanyvehiclelogstickers As ArrayList
                    _selectlogcompanyvehiclelogstickers = New ArrayList
                    While _dr.Read


                        _selectlogcompanyvehiclelogsticker = New vehiclesticker(_dr.Item("vehiclestickerid"), New logcompanyvehicle(_dr.Item("carID"), _dr.Item("carNumber"), _dr.Item("vehicleDescription")), New logsticker(_dr.Item("stickerid"), _dr.Item("stickername")), _dr.Item("expirydate"), _dr.Item("lastrenewedDate"), _dr.Item("Details"), pItemFinished:=_dr.Item("ItemFinished"))


                        _selectlogcompanyvehiclelogstickers.Add(_selectlogcompanyvehiclelogsticker)
                    End While
                    _dr.Close()
                    Return _selectlogcompanyvehiclelogstickers
                End With
            End If

        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Reads rows from selectvehiclestickerAlerts, and that procedure decides which stickers count
    ''' as alerts. The VehicleID and VehicleNumber columns feed the same three-argument
    ''' logcompanyvehicle form.
    ''' </summary>
    Public Function selectAllVehicleStickerAlert() As ArrayList
        Dim _cm As New MySql.Data.MySqlClient.MySqlCommand
        Dim _dr As MySql.Data.MySqlClient.MySqlDataReader
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectvehiclestickerAlerts"
                    _dr = .ExecuteReader
                    Dim _selectlogcompanyvehiclelogsticker As vehiclesticker
                    Dim _selectlogcompanyvehiclelogstickers As ArrayList
                    _selectlogcompanyvehiclelogstickers = New ArrayList
                    While _dr.Read


                        _selectlogcompanyvehiclelogsticker = New vehiclesticker(_dr.Item("vehiclestickerid"), New logcompanyvehicle(_dr.Item("VehicleID"), _dr.Item("VehicleNumber"), _dr.Item("vehicleDescription")), New logsticker(_dr.Item("stickerid"), _dr.Item("stickername")), _dr.Item("expirydate"), _dr.Item("lastrenewedDate"), _dr.Item("Details"), pItemFinished:=_dr.Item("ItemFinished"))


                        _selectlogcompanyvehiclelogstickers.Add(_selectlogcompanyvehiclelogsticker)
                    End While
                    _dr.Close()
                    Return _selectlogcompanyvehiclelogstickers
                End With
            End If

        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Updates the row identified by vehicleStickerID, sending every stored field except
    ''' LastRenewedBy, including ItemFinished, which add does not send. Unlike add, a failure is not
    ''' shown to the user: the Catch returns False silently. A False from connect() also ends in
    ''' False.
    ''' </summary>
    Public Function editlogcompanyvehiclelogsticker() As Boolean
        Dim _cm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editcompanyvehiclesticker"
                    .Parameters.AddWithValue("pvehiclestickerid", vehicleStickerID)
                    .Parameters.AddWithValue("pcompanycarID", Me.logcompanyvehicle.vehicleid)
                    .Parameters.AddWithValue("pstickerid", Me.logsticker.stickerid)
                    .Parameters.AddWithValue("pexpirydate", Me.expirydate)
                    .Parameters.AddWithValue("pLastRenewedDate", Me.LastRenewedDate)
                    .Parameters.AddWithValue("pDetails", Me.Details)
                    .Parameters.AddWithValue("pItemFinished", Me.ItemFinished)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception

            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Returns 1 after the delete procedure runs for vehicleStickerID, and 0 otherwise. On an
    ''' exception the Catch shows a message but does not return, so control falls through to Return
    ''' 0 after Finally closes the connection. An ID with no matching row still returns 1, because
    ''' the affected count is not read.
    ''' </summary>
    Public Function deleteCompanyvehicleSticker() As Integer
        Dim _cm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletecompanyvehiclesticker"
                    .Parameters.AddWithValue("pvehicleStickerid", vehicleStickerID)


                    .ExecuteNonQuery()
                End With
                Return 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation + vbOKOnly, "")
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return 0
    End Function
End Class
