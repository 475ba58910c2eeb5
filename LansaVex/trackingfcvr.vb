''' <summary>
''' Serializable only works if norrarix, task and User are serializable as well, because instances
''' of them are held in fields.
''' </summary>
<Serializable> Public Class trackingfcvr
    ''' <summary>
    ''' The shipment this record belongs to. The save methods read only its norrarixid, and
    ''' edittrackingfcvr also reads its ClientBLReference. Records read by selecttrackingfcvr get an
    ''' item built from the norrarixID column plus fixed placeholder arguments.
    ''' </summary>
    Private _item As norrarix
    ''' <summary>
    ''' Sent as pfcvrnumber by addtrackingfcvr and both edit methods, and filled from the fcvrnumber
    ''' column by selecttrackingfcvr.
    ''' </summary>
    Private _fcvrnumber As String
    ''' <summary>
    ''' Date is a value type, so an unset date field holds Date's default rather than Nothing. No
    ''' method here checks for that before sending it.
    ''' </summary>
    Private _dateissued As Date
    Private _datereceived As Date
    Private _CCVRRemarks As String
    Private _CustomOfficer As String
    Private _CCVRStatus As String
    ''' <summary>
    ''' Sent as pPetitioned by addtrackingfcvr and both edit methods. Nothing here keeps it
    ''' consistent with the petition dates or number.
    ''' </summary>
    Private _Petitioned As Boolean
    Private _PetitionEvidence As String
    ''' <summary>
    ''' Unlike the other string parameters, the constructor's pPetitionNumber defaults to Nothing
    ''' rather than "". Only edittrackingfcvrPetition sends it.
    ''' </summary>
    Private _PetitionNumber As String
    Private _DatePetitioned As Date
    Private _DatePetitionResolved As Date
    ''' <summary>
    ''' No method in this class sends the task to the database. selecttrackingfcvr fills it with a
    ''' task built from the taskid column and two empty strings.
    ''' </summary>
    Private _task As task
    ''' <summary>
    ''' selecttrackingfcvr fills this from the CCVRStamp column. addtrackingfcvr and both edit
    ''' methods send it back as pDateUpdated.
    ''' </summary>
    Private _DateUpdated As Date
    ''' <summary>
    ''' Only userid is read, as pUserID. selecttrackingfcvr leaves this Nothing, so a record read
    ''' back needs User assigned before add or either edit method can send it.
    ''' </summary>
    Private _user As User
    ''' <summary>
    ''' Only UpdateUseTracking sends this flag. selecttrackingfcvr sets it False on every record it
    ''' builds, whatever the database holds. The stored setting comes back from selectUpdateTracking
    ''' as a return value and is not written here.
    ''' </summary>
    Private _UseTracking As Boolean

    Public Property fcvrtask() As task
        Get
            Return _task
        End Get
        Set(ByVal Value As task)
            _task = Value
        End Set
    End Property
    Public Property fcvritem() As norrarix
        Get
            Return _item
        End Get
        Set(ByVal Value As norrarix)
            _item = Value
        End Set
    End Property
    Public Property dateissued() As Date
        Get
            Return _dateissued
        End Get
        Set(ByVal Value As Date)
            _dateissued = Value
        End Set
    End Property
    Public Property fcvrnumber() As String
        Get
            Return _fcvrnumber
        End Get
        Set(ByVal Value As String)
            _fcvrnumber = Value
        End Set
    End Property
    Public Property datereceived() As Date
        Get
            Return _datereceived
        End Get
        Set(ByVal Value As Date)
            _datereceived = Value
        End Set
    End Property
    Public Property CCVRRemarks() As String
        Get
            ' Remarks are held in upper case, so a value read back never matches its original
            ' casing. Setting Nothing throws here, because ToUpper is called on it.
            Return _CCVRRemarks.ToUpper
        End Get
        Set(ByVal Value As String)
            _CCVRRemarks = Value.ToUpper
        End Set
    End Property
    Public Property CustomOfficer() As String
        Get
            Return _CustomOfficer
        End Get
        Set(ByVal Value As String)
            _CustomOfficer = Value
        End Set
    End Property
    Public Property CCVRStatus() As String
        Get
            Return _CCVRStatus
        End Get
        Set(ByVal Value As String)
            _CCVRStatus = Value
        End Set
    End Property
    Public Property Petitioned() As Boolean
        Get
            Return _Petitioned
        End Get
        Set(ByVal Value As Boolean)
            _Petitioned = Value
        End Set
    End Property
    Public Property PetitionEvidence() As String
        Get
            Return _PetitionEvidence
        End Get
        Set(ByVal Value As String)
            _PetitionEvidence = Value
        End Set
    End Property

    Public Property DatePetitioned() As Date
        Get
            Return _DatePetitioned
        End Get
        Set(ByVal Value As Date)
            _DatePetitioned = Value
        End Set
    End Property
    Public Property DatePetitionResolved() As Date
        Get
            Return _DatePetitionResolved
        End Get
        Set(ByVal Value As Date)
            _DatePetitionResolved = Value
        End Set
    End Property

    Public Property DateUpdated() As Date
        Get
            Return _DateUpdated
        End Get
        Set(ByVal Value As Date)
            _DateUpdated = Value
        End Set
    End Property
    Public ReadOnly Property Days() As Integer
        Get
        End Get
    End Property
    Public Property User As User
        Get
            Return _user
        End Get
        Set(ByVal Value As User)
            _user = Value
        End Set
    End Property
    Public Property PetitionNumber() As String
        Get
            Return _PetitionNumber
        End Get
        Set(ByVal Value As String)
            _PetitionNumber = Value
        End Set
    End Property
    Public Property UseTracking() As Boolean
        Get
            Return _UseTracking
        End Get
        Set(ByVal Value As Boolean)
            _UseTracking = Value
        End Set
    End Property
    ''' <summary>
    ''' Date parameters left as Nothing take Date's default value, 1 January of year 1. That value
    ''' is sent to the stored procedures unchanged unless it is replaced first.
    ''' </summary>
    Sub New(Optional ByVal pfcvrnumber As String = "",
            Optional ByVal pdateissued As Date = Nothing,
            Optional ByVal pdatereceived As Date = Nothing,
            Optional ByVal pitem As norrarix = Nothing,
            Optional ByVal pCCVRRemarks As String = "",
            Optional ByVal pCustomOfficer As String = "",
            Optional ByVal pCCVRStatus As String = "",
            Optional ByVal pPetitioned As Boolean = False,
            Optional ByVal pPetitionEvidence As String = "",
            Optional ByVal pDatePetitioned As Date = Nothing,
            Optional ByVal pDatePetitionResolved As Date = Nothing,
            Optional ByVal pTask As task = Nothing,
            Optional ByVal pDateUpdated As Date = Nothing,
            Optional ByVal pCCVRUser As User = Nothing,
            Optional ByVal pPetitionNumber As String = Nothing,
            Optional ByVal pUseTracking As Boolean = False)
        ' The item, number and two dates are stored directly. The rest go through their
        ' properties, but only the CCVRRemarks setter does more than store, so the two routes give
        ' the same result for every other field.
        _item = pitem
        _fcvrnumber = pfcvrnumber
        _dateissued = pdateissued
        _datereceived = pdatereceived
        ' The remarks go through the property setter, so they are upper-cased on construction.
        ' Passing Nothing for pCCVRRemarks throws.
        Me.CCVRRemarks = pCCVRRemarks
        Me.CustomOfficer = pCustomOfficer
        Me.CCVRStatus = pCCVRStatus
        Me.Petitioned = pPetitioned
        Me.PetitionEvidence = pPetitionEvidence
        Me.DatePetitioned = pDatePetitioned
        Me.DatePetitionResolved = pDatePetitionResolved
        Me.fcvrtask = pTask
        Me.DateUpdated = pDateUpdated
        Me.User = pCCVRUser
        Me.PetitionNumber = pPetitionNumber
        Me.UseTracking = pUseTracking
    End Sub
    ''' <summary>
    ''' Needs fcvritem and User set. A Nothing in either raises inside the Try, so a message box is
    ''' shown and False is returned. When connect() returns False, nothing is sent and the function
    ''' returns its default, False.
    ''' </summary>
    Function addtrackingfcvr() As Boolean
        ' The command is created before Try so that Finally can close and dispose it on every
        ' path. If connect() returns False, its Connection stays Nothing, which the Finally check
        ' allows for.
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            ' The command is bound to the shared _cn only after connect() returns True, so
            ' connect() has to leave _cn usable.
            If (connect()) Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addtrackingfcvr"
                    ' With CommandType.StoredProcedure, these names must match the parameter names
                    ' the addtrackingfcvr procedure declares.
                    .Parameters.AddWithValue("pitemid", fcvritem.norrarixid)
                    .Parameters.AddWithValue("pfcvrnumber", fcvrnumber)
                    .Parameters.AddWithValue("pdateissued", dateissued)
                    .Parameters.AddWithValue("pdatereceived", datereceived)
                    ' The CCVRRemarks getter upper-cases again, so the remarks always reach the
                    ' database in upper case.
                    .Parameters.AddWithValue("pCCVRRemarks", CCVRRemarks)
                    .Parameters.AddWithValue("pCustomOfficer", CustomOfficer)
                    .Parameters.AddWithValue("pCCVRStatus", CCVRStatus)
                    .Parameters.AddWithValue("pPetitioned", Petitioned)
                    .Parameters.AddWithValue("pPetitionEvidence", PetitionEvidence)
                    .Parameters.AddWithValue("pDatePetitioned", DatePetitioned)
                    .Parameters.AddWithValue("pDatePetitionResolved", DatePetitionResolved)
                    .Parameters.AddWithValue("pDateUpdated", DateUpdated)
                    .Parameters.AddWithValue("pUserID", Me.User.userid)

                    ' The affected-row count is discarded, so True means only that the call ran
                    ' without an exception, not that a row was inserted.
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            ' The error is shown to the user here and not rethrown, so callers see only the False.
            MsgBox(ex.Message)
            Return False
        Finally
            ' Runs on every path, including after Return True, so the connection is closed before
            ' the caller gets the result.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Only the flag is sent and no shipment id is passed. The stored procedure therefore receives
    ''' nothing to tell one shipment from another.
    ''' </summary>
    Function UpdateUseTracking() As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            ' When connect() returns False, the function ends without a Return and yields
            ' Boolean's default, False.
            If (connect()) Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "UpdateUseTracking"

                    ' The flag comes from this instance's UseTracking property, which the
                    ' constructor sets to False unless pUseTracking is passed.
                    .Parameters.AddWithValue("pUseTracking", Me.UseTracking)

                    .ExecuteNonQuery()
                    ' As in addtrackingfcvr, True means the procedure ran without an exception.
                    ' The affected-row count is not checked.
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
    ''' <summary>
    ''' The opposite of UpdateUseTracking: it reads the stored tracking flag and returns it rather
    ''' than storing it in UseTracking. Every failure path yields False.
    ''' </summary>
    Function selectUpdateTracking() As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim rdr As MySql.Data.MySqlClient.MySqlDataReader
        Try
            If (connect()) Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectUpdateTracking"
                    ' The procedure gets no parameters, so it returns the same rows whichever
                    ' instance calls it.
                    rdr = .ExecuteReader
                    Dim w_tracking As Boolean
                    While rdr.Read()
                        ' Only the value from the last row read is kept. With no rows the result
                        ' stays False, so an empty table reads the same as tracking switched off.
                        w_tracking = CBool(rdr("tracking"))
                    End While
                    rdr.Close()
                    ' The connection is closed here and again in Finally. Closing an already
                    ' closed ADO.NET connection does nothing, so the second close is harmless.
                    .Connection.Close()
                    ' Leaving through this Return still runs Finally, which disposes the command.
                    Return w_tracking
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached when connect() returns False or when the empty Catch swallows an exception. A
        ' DBNull in the tracking column makes CBool throw and also ends here. Callers cannot tell
        ' any of these cases from tracking switched off.
        Return False
    End Function
    ''' <summary>
    ''' Returns an empty list when the shipment has no records, and Nothing when connect() fails or
    ''' reading throws. Callers must check for both.
    ''' </summary>
    Function selecttrackingfcvr(ByVal pitemid As Integer) As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim rdr As MySql.Data.MySqlClient.MySqlDataReader
        Try
            If (connect()) Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selecttrackingfcvr"

                    ' pitemid is the shipment id. Every row the procedure returns becomes one
                    ' trackingfcvr in the list.
                    .Parameters.AddWithValue("pitemid", pitemid)
                    rdr = .ExecuteReader

                    ' The list is created only after the reader opens, so a shipment with no rows
                    ' gives an empty list, not Nothing.
                    Dim w_trackingfcvrs As New ArrayList
                    While rdr.Read
                        Dim w_trackingfcvr As trackingfcvr
                        ' Columns are read by name. CStr, CDate or CBool on a DBNull value throws
                        ' InvalidCastException, and the Catch then shows a message and the
                        ' function returns Nothing, dropping any rows already read. Each record
                        ' gets a placeholder norrarix carrying only its id, a task carrying only
                        ' taskid, no User and UseTracking False. Its remarks are upper-cased
                        ' through the constructor.
                        w_trackingfcvr = New trackingfcvr(CStr(rdr("fcvrnumber")),
                                                          CDate(rdr("dateissued")),
                                                          CDate(rdr("datereceived")),
                                                          New norrarix(CInt(rdr("norrarixID")), Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing),
                                                          CStr(rdr("CCVRRemarks")),
                                                          CStr(rdr("CustomOfficer")),
                                                          CStr(rdr("CCVRStatus")),
                                                          CBool(rdr("Petitioned")),
                                                          CStr(rdr("PetitionEvidence")),
                                                          CDate(rdr("DatePetitioned")),
                                                          CDate(rdr("DatePetitionResolved")),
                                                          New task(CInt(rdr("taskid")), "", ""),
                                                          CDate(rdr("CCVRStamp")),
                                                          Nothing,
                                                          CStr(rdr("PetitionNumber")),
                                                          False)
                        ' ArrayList is untyped, so callers must cast each element back to
                        ' trackingfcvr.
                        w_trackingfcvrs.Add(w_trackingfcvr)
                    End While
                    rdr.Close()
                    .Connection.Close()

                    Return w_trackingfcvrs
                End With
            End If
        Catch ex As Exception
            ' After the message, control leaves Finally and reaches Return Nothing below.
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Unlike addtrackingfcvr, this also sends the item's ClientBLReference. Errors are not shown
    ''' to the user; they only make the call return False.
    ''' </summary>
    Function edittrackingfcvr() As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            ' When connect() returns False, the function ends without a Return and yields
            ' Boolean's default, False.
            If (connect()) Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "edittrackingfcvr"

                    ' The same parameter set as addtrackingfcvr, so fcvritem and User must both be
                    ' set. A Nothing in either throws into the silent Catch and gives False.
                    .Parameters.AddWithValue("pitemid", fcvritem.norrarixid)
                    .Parameters.AddWithValue("pfcvrnumber", fcvrnumber)
                    .Parameters.AddWithValue("pdateissued", dateissued)
                    .Parameters.AddWithValue("pdatereceived", datereceived)
                    .Parameters.AddWithValue("pCCVRRemarks", CCVRRemarks)
                    .Parameters.AddWithValue("pCustomOfficer", CustomOfficer)
                    .Parameters.AddWithValue("pCCVRStatus", CCVRStatus)
                    .Parameters.AddWithValue("pPetitioned", Petitioned)
                    .Parameters.AddWithValue("pPetitionEvidence", PetitionEvidence)
                    .Parameters.AddWithValue("pDatePetitioned", DatePetitioned)
                    .Parameters.AddWithValue("pDatePetitionResolved", DatePetitionResolved)
                    .Parameters.AddWithValue("pDateUpdated", DateUpdated)
                    .Parameters.AddWithValue("pUserID", Me.User.userid)
                    ' This is the only value besides norrarixid that the class reads from
                    ' fcvritem. It is sent exactly as the item currently holds it.
                    .Parameters.AddWithValue("pClientBLReference", fcvritem.ClientBLReference)

                    .ExecuteNonQuery()
                    ' The connection is closed twice, here and in Finally, which is harmless for a
                    ' closed connection.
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
    ''' Sends PetitionNumber but not PetitionEvidence, so evidence changes are saved only through
    ''' edittrackingfcvr. Errors return False without a message.
    ''' </summary>
    Function edittrackingfcvrPetition() As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            ' When connect() returns False, the function ends without a Return and yields
            ' Boolean's default, False.
            If (connect()) Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "edittrackingfcvrPetition"

                    .Parameters.AddWithValue("pitemid", fcvritem.norrarixid)
                    .Parameters.AddWithValue("pfcvrnumber", fcvrnumber)
                    .Parameters.AddWithValue("pdateissued", dateissued)
                    .Parameters.AddWithValue("pdatereceived", datereceived)
                    .Parameters.AddWithValue("pCCVRRemarks", CCVRRemarks)
                    .Parameters.AddWithValue("pCustomOfficer", CustomOfficer)
                    .Parameters.AddWithValue("pCCVRStatus", CCVRStatus)
                    .Parameters.AddWithValue("pPetitioned", Petitioned)
                    ' PetitionNumber may still be Nothing when the record came from the
                    ' constructor's defaults. It is passed to AddWithValue unchanged.
                    .Parameters.AddWithValue("pPetitionNumber", PetitionNumber)
                    .Parameters.AddWithValue("pDatePetitioned", DatePetitioned)
                    .Parameters.AddWithValue("pDatePetitionResolved", DatePetitionResolved)
                    .Parameters.AddWithValue("pDateUpdated", DateUpdated)
                    .Parameters.AddWithValue("pUserID", Me.User.userid)

                    .ExecuteNonQuery()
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
    ''' Returns 1 on success and 0 on any failure or when connect() returns False. The only key sent
    ''' is the shipment id.
    ''' </summary>
    Function deletetrackingidf() As Integer
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        ' Integer defaults to 0, so retval is already 0 on the paths that never assign it.
        Dim retval As Integer
        Try
            If (connect()) Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletetrackingidf"

                    .Parameters.AddWithValue("pitemid", fcvritem.norrarixid)
                    ' The affected-row count is discarded, so 1 is returned even when no row
                    ' matched the id.
                    .ExecuteNonQuery()
                    .Connection.Close()

                    retval = 1
                    Return retval
                End With
            End If
        Catch ex As MySql.Data.MySqlClient.MySqlException
            ' MySQL error 1451 means a foreign key still points at the row. The message is shown,
            ' and then control falls through to return 0 below.
            If ex.Number = 1451 Then MsgBox("trackingidf in use", MsgBoxStyle.Critical, "Cannot delete")
        Catch ex As Exception
            ' Only exceptions that are not MySqlException reach this handler, because the more
            ' specific Catch above is tried first. A MySqlException with any number other than
            ' 1451 is swallowed without a message and also ends in 0 below.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            retval = 0
            Return retval
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached when connect() returns False or after the MySqlException handler. Both give 0,
        ' the same as the general failure path.
        retval = 0
        Return retval
    End Function
 End Class
