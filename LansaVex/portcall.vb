' Stores one port call and moves it, with the freight payments tied to it, to and from MySQL
' through stored procedures and a few plain select queries. Writers read the current object's
' properties as parameter values, so the caller must first fill PortCallID, userdetail or
' Norrarix, as each method needs. Readers build new portcall objects from rows through the
' positional constructor and return them in an ArrayList or one at a time. The only state kept
' between calls is the fields and the shared _cn, which each method binds to its own MySqlCommand
' and closes before returning. Exceptions raised inside Try never reach the caller: they become
' False, 0 or Nothing, some after a message box and some silently.
Imports MySql.Data.MySqlClient
Imports System.Globalization

''' <summary>
''' A port call record together with its database methods. Each method calls connect(), runs one
''' stored procedure or query on _cn, and closes the connection in Finally. The type also serves as
''' a carrier: payment ids come back in PortCallID, and lookup values in CallType, PortCallStatus or
''' PortCallPurpose. It is marked Serializable, so a serializer that honours the attribute also
''' walks norrarix, package, User and clientinvoice, and those types must be serializable too.
''' </summary>
<Serializable()> Public Class portcall
    ''' <summary>
    ''' Holds a port call id on most objects. The payment adders return objects whose only data is a
    ''' new payment id placed here, selectFreightPaymentByHouse stores paymentid here, and
    ''' deletefreightpayment sends this value as pPayID. Which meaning it carries depends on the
    ''' method that filled the object.
    ''' </summary>
    Private _PortCallID As Integer
    ''' <summary>
    ''' Sent by addPortCall and filled from the StartDate column through CDate by the full-row
    ''' readers. Objects from the payment, lookup and id readers leave it at Date.MinValue because
    ''' they pass Nothing or omit it.
    ''' </summary>
    Private _StartDate As Date
    ''' <summary>
    ''' addPortCall, addPrincipalPayment, addLineFreightPayment, selectPortCallByHouseID,
    ''' selectfreightpayment, selectFreightPaymentByHouse, Enterfreightid and editfreightpayment all
    ''' dereference this without a check. When it is Nothing, the NullReferenceException is raised
    ''' inside Try and ends in that method's Catch, so the caller sees False or Nothing rather than
    ''' an exception.
    ''' </summary>
    Private _Norrarix As norrarix
    ''' <summary>
    ''' Every reader here passes Nothing for it or omits it, and addPortCall does not send it. The
    ''' package link reaches the database only through the pkgID argument of addPackageDischarge.
    ''' </summary>
    Private _Package As package
    Private _ReadyforBilling As Boolean
    ''' <summary>
    ''' Sent by addPortCall and editTonnageDeclared. In selectFreightPaymentByHouse objects it comes
    ''' from the payment row's DateOfArrival column and sits beside a payment id in PortCallID.
    ''' </summary>
    Private _DateOfArrival As Date
    Private _BerthDate As Date
    ''' <summary>
    ''' Only its userid is read here, by addPortCall, addPrincipalPayment, addLineFreightPayment,
    ''' editfreightpayment and editTonnageDeclared. The full-row readers fill it with a User built
    ''' from the UserID column plus fixed literals.
    ''' </summary>
    Private _user As User
    Private _invoice As clientinvoice
    Private _Remarks As String
    Private _CallType As String
    Private _DateOfDeparture As Date
    ''' <summary>
    ''' Stored and returned exactly as given. Unlike Remarks, CallType, PortCallStatus and
    ''' PortCallPurpose it is not uppercased, so addPortCall sends it in whatever case the caller
    ''' set.
    ''' </summary>
    Private _PortCallNumber As String
    Private _PortCallStatus As String
    Private _PortCallPurpose As String

    ''' <summary>
    ''' The value is uppercased on set and again on get, so reads never return mixed case. A Nothing
    ''' value throws NullReferenceException at ToUpper, which is why the constructor defaults this
    ''' argument to "".
    ''' </summary>
    Public Property Remarks As String
        Get
            Return _Remarks.ToUpper
        End Get
        Set(value As String)
            _Remarks = value.ToUpper
        End Set
    End Property

    Public Property PortCallID As Integer
        Get
            Return _PortCallID
        End Get
        Set(value As Integer)
            _PortCallID = value
        End Set
    End Property

    Public Property ReadyforBilling As Boolean
        Get
            Return _ReadyforBilling
        End Get
        Set(value As Boolean)
            _ReadyforBilling = value
        End Set
    End Property

    Public Property DateOfArrival As Date
        Get
            Return _DateOfArrival
        End Get
        Set(value As Date)
            _DateOfArrival = value
        End Set
    End Property

    Public Property userdetail As User
        Get
            Return _user
        End Get
        Set(value As User)
            _user = value
        End Set
    End Property

    Public Property invoice As clientinvoice
        Get
            Return _invoice
        End Get
        Set(value As clientinvoice)
            _invoice = value
        End Set
    End Property

    Public Property Norrarix As norrarix
        Get
            Return _Norrarix
        End Get
        Set(value As norrarix)
            _Norrarix = value
        End Set
    End Property

    Public Property StartDate As Date
        Get
            Return _StartDate
        End Get
        Set(value As Date)
            _StartDate = value
        End Set
    End Property

    Public Property Package As package
        Get
            Return _Package
        End Get
        Set(value As package)
            _Package = value
        End Set
    End Property

    Public Property DateOfDeparture As Date
        Get
            Return _DateOfDeparture
        End Get
        Set(value As Date)
            _DateOfDeparture = value
        End Set
    End Property

    Public Property PortCallNumber As String
        Get
            Return _PortCallNumber
        End Get
        Set(value As String)
            _PortCallNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Same uppercase rule as Remarks. Values read back are always uppercase, and Nothing throws at
    ''' ToUpper.
    ''' </summary>
    Public Property CallType As String
        Get
            Return _CallType.ToUpper
        End Get
        Set(value As String)
            _CallType = value.ToUpper
        End Set
    End Property

    ''' <summary>
    ''' Reads back uppercased in the same way as CallType. For example, a lookup row holding Open
    ''' comes back from selectPortCallStatus as OPEN, so comparisons against these objects should
    ''' use the uppercase form.
    ''' </summary>
    Public Property PortCallStatus As String
        Get
            Return _PortCallStatus.ToUpper
        End Get
        Set(value As String)
            _PortCallStatus = value.ToUpper
        End Set
    End Property

    Public Property PortCallPurpose As String
        Get
            Return _PortCallPurpose.ToUpper
        End Get
        Set(value As String)
            _PortCallPurpose = value.ToUpper
        End Set
    End Property
    Public Property BerthDate As Date
        Get
            Return _BerthDate
        End Get
        Set(value As Date)
            _BerthDate = value
        End Set
    End Property


    ''' <summary>
    ''' Every argument is optional so each reader can fill only the columns it has. An omitted Date
    ''' argument becomes Date.MinValue, not a null, and addPortCall sends that value for any date
    ''' that was never set. All callers below pass arguments by position, so inserting or reordering
    ''' a parameter would silently shift every call's mapping.
    ''' </summary>
    Public Sub New(Optional pPortCallID As Integer = 0,
                       Optional pStartDate As Date = Nothing,
                       Optional pDateOfArrival As Date = Nothing,
                       Optional puser As User = Nothing,
                       Optional pinvoice As clientinvoice = Nothing,
                       Optional pNorrarix As norrarix = Nothing,
                       Optional pRemarks As String = "",
                       Optional pReadyforBilling As Boolean = False,
                       Optional pPackage As package = Nothing,
                       Optional pDateOfDeparture As Date = Nothing,
                       Optional pPortCallNumber As String = "",
                       Optional pCallType As String = "",
                       Optional pPortCallStatus As String = "",
                       Optional pPortCallPurpose As String = "",
                       Optional pBerthDate As Date = Nothing)

        ' Assignment goes through the properties, so Remarks, CallType, PortCallStatus and
        ' PortCallPurpose are uppercased here as well.
        PortCallID = pPortCallID
        StartDate = pStartDate
        DateOfArrival = pDateOfArrival
        userdetail = puser
        invoice = pinvoice
        Norrarix = pNorrarix
        Remarks = pRemarks
        ReadyforBilling = pReadyforBilling
        Package = pPackage
        DateOfDeparture = pDateOfDeparture
        PortCallNumber = pPortCallNumber
        CallType = pCallType
        PortCallStatus = pPortCallStatus
        PortCallPurpose = pPortCallPurpose
        BerthDate = pBerthDate
    End Sub

    ''' <summary>
    ''' Requires userdetail, and Norrarix with oceanmaster.mastervessel, all non-Nothing. A
    ''' missing link throws inside Try, shows a message box and returns False. True only means the
    ''' procedure ran without an exception, not that a row changed. Returns False when connect()
    ''' returns False.
    ''' </summary>
    Public Function addPortCall() As Boolean
        ' Created before Try so that Finally can always dispose it. Its Connection stays Nothing
        ' until connect() succeeds, which is why Finally tests it before closing: when connect()
        ' returns False, nothing is closed and the command is only disposed.
        Dim cmd As MySqlCommand = New MySqlCommand()
        Dim textinfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            ' Every parameter is added inside this branch, so a False from connect() skips all
            ' property reads, and a missing link cannot raise an exception on that path.
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addPortCall"
                    ' Sent as it stands. On an object built with the constructor's default
                    ' argument, this is 0.
                    .Parameters.AddWithValue("pPortCallID", Me.PortCallID)
                    .Parameters.AddWithValue("pStartDate", Me.StartDate)
                    ' Remarks and the three lookup strings below are read through their getters,
                    ' so they go out uppercased. A Remarks value of Late arrival is sent as LATE
                    ' ARRIVAL.
                    .Parameters.AddWithValue("pRemarks", Me.Remarks)
                    ' This is the first link dereferenced. If Norrarix is Nothing, the exception
                    ' fires here before ExecuteNonQuery, so nothing is written.
                    .Parameters.AddWithValue("pNorrarixid", Me.Norrarix.norrarixid)
                    ' The vessel id is reached through the house's master record, not taken from a
                    ' field of this object.
                    .Parameters.AddWithValue("pVesselID", Me.Norrarix.oceanmaster.mastervessel.vesselid)
                    ' userdetail is read after both Norrarix lookups. If only userdetail is
                    ' Nothing, the parameters already added are discarded along with the command,
                    ' and the procedure never runs.
                    .Parameters.AddWithValue("puserid", Me.userdetail.userid)
                    .Parameters.AddWithValue("pDateOfArrival", Me.DateOfArrival)
                    .Parameters.AddWithValue("pDateOfDeparture", Me.DateOfDeparture)
                    .Parameters.AddWithValue("pReadyforBilling", Me.ReadyforBilling)
                    .Parameters.AddWithValue("pPortCallNumber", Me.PortCallNumber)
                    .Parameters.AddWithValue("pCallType", Me.CallType)
                    .Parameters.AddWithValue("pPortCallStatus", Me.PortCallStatus)
                    .Parameters.AddWithValue("pPortCallPurpose", Me.PortCallPurpose)
                    ' When no berth date was set, Date.MinValue is sent here. The readers in this
                    ' class never fill BerthDate.
                    .Parameters.AddWithValue("pBerthDate", Me.BerthDate)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            ' The message box is modal, so Finally closes the connection only after the user
            ' dismisses it.
            MsgBox(ex.Message)
            Return False
        Finally
            ' Also runs after the Return inside Try, so the connection is closed before the caller
            ' receives the result.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returns False, because the Try and Catch paths both return
        ' earlier.
        Return False
    End Function

    ''' <summary>
    ''' Links package pkgID to this port call. PortCallID must already hold the right id, since it
    ''' is the only port call key sent.
    ''' </summary>
    Public Function addPackageDischarge(pkgID As Integer) As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "updatePortCallPackage"
                    ' Only PortCallID and pkgID are read, so userdetail and Norrarix may be
                    ' Nothing here. With a default object, the procedure receives 0 as the port
                    ' call key.
                    .Parameters.AddWithValue("pPortCallID", Me.PortCallID)
                    .Parameters.AddWithValue("pPackageID", pkgID)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returns False.
        Return False
    End Function

    ''' <summary>
    ''' The returned portcall only holds the new payment id in PortCallID; every other field keeps
    ''' its constructor default. Returns Nothing after an error or when connect() returns False.
    ''' </summary>
    Public Function addfreightpayment(bankid As Short, DrAccID As Integer, DrAccItemID As Integer, DraccType As String,
                                      accName As String) As portcall
        Dim cmd As MySqlCommand = New MySqlCommand()
        Dim textinfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addfreightpayment"
                    ' The debit account fields and the account name come only from the arguments,
                    ' and no property of Me is read, so any portcall instance, even a default one,
                    ' can make this call.
                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountType", DraccType)
                    .Parameters.AddWithValue("pAccountName", accName)
                    ' payid is an output parameter that the procedure writes. It must be added
                    ' before execution and read after it. If the procedure leaves it NULL, CInt
                    ' fails and the method returns Nothing after the message box.
                    .Parameters.Add("payid", MySqlDbType.Int32)
                    .Parameters.Item("payid").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    ' CInt converts the output value and the constructor places it in PortCallID.
                    ' For an output of 42, the result has PortCallID 42, empty strings, Nothing
                    ' links and Date.MinValue dates. That PortCallID can later be passed to
                    ' deletefreightpayment, which sends it as pPayID.
                    Dim pay As portcall = New portcall(CInt(.Parameters.Item("payid").Value))
                    Return pay
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returns False.
        Return Nothing
    End Function

    ''' <summary>
    ''' Same contract as addfreightpayment, but requires userdetail and Norrarix. A failure shows
    ''' no message box, so the caller only sees Nothing.
    ''' </summary>
    Public Function addPrincipalPayment(bankid As Short, CrAccID As Integer, CrAccItemID As Integer, CraccType As String,
                                      accName As String) As portcall
        Dim cmd As MySqlCommand = New MySqlCommand()
        Dim textinfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addPrincipalfreightpayment"
                    ' userdetail and Norrarix are read before execution, so a missing link stops
                    ' the call before the procedure runs.
                    .Parameters.AddWithValue("puserid", Me.userdetail.userid)
                    .Parameters.AddWithValue("pNorrarixID", Me.Norrarix.norrarixid)
                    ' bankid is bound as a Short, alongside the credit-side account fields.
                    .Parameters.AddWithValue("pbankID", bankid)
                    .Parameters.AddWithValue("pCrAccountID", CrAccID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccItemID)
                    .Parameters.AddWithValue("pCrAccountType", CraccType)
                    .Parameters.AddWithValue("pAccountName", accName)
                    .Parameters.Add("payid", MySqlDbType.Int32)
                    .Parameters.Item("payid").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    ' The output handling matches addfreightpayment. A NULL payid fails CInt, and
                    ' with the silent Catch below, the caller only gets Nothing.
                    Dim pay As portcall = New portcall(CInt(.Parameters.Item("payid").Value))
                    Return pay
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Same as addPrincipalPayment, except it calls addLinefreightpayment and reports errors in a
    ''' message box.
    ''' </summary>
    Public Function addLineFreightPayment(bankid As Short, CrAccID As Integer, CrAccItemID As Integer, CraccType As String,
                                      accName As String) As portcall
        Dim cmd As MySqlCommand = New MySqlCommand()
        Dim textinfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addLinefreightpayment"
                    .Parameters.AddWithValue("puserid", Me.userdetail.userid)
                    .Parameters.AddWithValue("pNorrarixID", Me.Norrarix.norrarixid)
                    .Parameters.AddWithValue("pbankID", bankid)
                    .Parameters.AddWithValue("pCrAccountID", CrAccID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccItemID)
                    .Parameters.AddWithValue("pCrAccountType", CraccType)
                    .Parameters.AddWithValue("pAccountName", accName)
                    .Parameters.Add("payid", MySqlDbType.Int32)
                    .Parameters.Item("payid").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    Dim pay As portcall = New portcall(CInt(.Parameters.Item("payid").Value))
                    Return pay
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returns False.
        Return Nothing
    End Function

    ''' <summary>
    ''' Requires Norrarix to be set. Returns an empty list when the house has no port calls and
    ''' Nothing after an error, so callers must handle the two cases separately.
    ''' </summary>
    Public Function selectPortCallByHouseID() As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPortcallByNorrarixID"
                    ' Norrarix here is the same instance property as Me.Norrarix. If it is
                    ' Nothing, the exception happens before the reader opens, the message box
                    ' shows and the method returns Nothing.
                    .Parameters.AddWithValue("pNorrarixID", Norrarix.norrarixid)
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    Dim pc As portcall
                    Dim clientpayments As ArrayList = New ArrayList()
                    While dr.Read()
                        ' Only the named columns come from the row. Every other argument of User,
                        ' client, OceanMaster, vessel and norrarix is a fixed literal, so those
                        ' objects hold the literals rather than stored data. Invoice and Package
                        ' are Nothing, and BerthDate stays Date.MinValue. PortCallID and
                        ' DateOfArrival are passed without CInt or CDate and rely on implicit
                        ' conversion. A DBNull in any converted column raises
                        ' InvalidCastException, which ends the whole read with the message box and
                        ' Nothing.
                        pc = New portcall(dr("PortCallID"),
                                          CDate(dr("StartDate")),
                             dr("DateOfArrival"),
                             New User(CInt(dr("UserID")), "", "", "", "", Nothing, "",
                                      True, True, True, True, True, True,
                                      False, False, False, False, False, False,
                                      False, False, False, False, False, False,
                                      False, False, False, False, False, False,
                                      True, True, False, True, True,
                                      False, False, False, False, False, False,
                                      False, False, False, False, False, False),
                             Nothing,
                             New norrarix(CInt(dr("NorrarixID")),
                                New client(dr("ClientID"), dr("Clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0),
                                "",
                                New OceanMaster(CInt(dr("OceanmasterID")), CDate(dr("eta")), "", 0, dr("Billoflading"),
                                "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected",
                                Nothing, New vessel(0, dr("Vesselname"), Nothing, "", "", "", "", ""),
                                "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "",
                                0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7),
                                dr("housebilloflading"), 0, 0, "", "", Nothing, Nothing, False, False, "",
                                Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0,
                                "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing,
                                "", "", "", Nothing, "", "", "", "", "", Nothing),
                                dr("Remarks"),
                                dr("ReadyforBilling"),
                                Nothing,
                                CDate(dr("DateOfDeparture")),
                                dr("PortCallNumber"),
                                dr("CallType"),
                                dr("PortCallStatus"),
                                dr("PortCallPurpose"))
                        clientpayments.Add(pc)
                    End While
                    ' The reader is closed before returning, so it is finished before Finally
                    ' closes the connection it reads from.
                    dr.Close()
                    Return clientpayments
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached after the message box in Catch, which has no Return of its own, or when
        ' connect() returns False.
        Return Nothing
    End Function
    ''' <summary>
    ''' Uses the same row mapping and NULL rules as selectPortCallByHouseID. pDetail is bound as a
    ''' parameter value, not joined into the SQL text. Returns an empty list when nothing matches
    ''' and Nothing after an error.
    ''' </summary>
    Public Function selectPortCallByDetail(pDetail As String) As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPortcallByDetail"
                    .Parameters.AddWithValue("pDetail", pDetail)
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    Dim pc As portcall
                    Dim list As ArrayList = New ArrayList()
                    While dr.Read()
                        ' Here PortCallID and DateOfArrival go through explicit CInt and CDate,
                        ' whereas selectPortCallByHouseID passes those two columns unconverted. A
                        ' DBNull still fails in both.
                        pc = New portcall(CInt(dr("PortCallID")),
                                          CDate(dr("StartDate")),
                             CDate(dr("DateOfArrival")),
                             New User(CInt(dr("UserID")), "", "", "", "", Nothing, "",
                                      True, True, True, True, True, True,
                                      False, False, False, False, False, False,
                                      False, False, False, False, False, False,
                                      False, False, False, False, False, False,
                                      True, True, False, True, True,
                                      False, False, False, False, False, False,
                                      False, False, False, False, False, False),
                             Nothing,
                             New norrarix(CInt(dr("NorrarixID")),
                                New client(dr("ClientID"), dr("Clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0),
                                "",
                                New OceanMaster(CInt(dr("OceanmasterID")), CDate(dr("eta")), "", 0, dr("Billoflading"),
                                "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected",
                                Nothing, New vessel(0, dr("Vesselname"), Nothing, "", "", "", "", ""),
                                "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "",
                                0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7),
                                dr("housebilloflading"), 0, 0, "", "", Nothing, Nothing, False, False, "",
                                Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0,
                                "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing,
                                "", "", "", Nothing, "", "", "", "", "", Nothing),
                                dr("Remarks"),
                                dr("ReadyforBilling"),
                                Nothing,
                                CDate(dr("DateOfDeparture")),
                                dr("PortCallNumber"),
                                dr("CallType"),
                                dr("PortCallStatus"),
                                dr("PortCallPurpose"))
                        list.Add(pc)
                    End While
                    dr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' As in selectPortCallByHouseID, an error leaves Catch without returning and falls through
        ' to this line.
        Return Nothing
    End Function

    ''' <summary>
    ''' Calls the same procedure as selectPortCallByDetail but keeps one object. Returns Nothing
    ''' when no row matches, when connect() returns False, or after an error.
    ''' </summary>
    Public Function selectPortCallByDetailObj(pDetail As String) As portcall
        Dim cmd As MySqlCommand = New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPortcallByDetail"
                    .Parameters.AddWithValue("pDetail", pDetail)
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    ' Starting from Nothing is what makes an empty result return Nothing, unlike
                    ' selectfreightid, which starts from a default object.
                    Dim pc As portcall = Nothing
                    ' Each row overwrites pc, so with several matches only the last one is
                    ' returned.
                    While dr.Read()
                        pc = New portcall(CInt(dr("PortCallID")),
                                          CDate(dr("StartDate")),
                             CDate(dr("DateOfArrival")),
                             New User(CInt(dr("UserID")), "", "", "", "", Nothing, "",
                                      True, True, True, True, True, True,
                                      False, False, False, False, False, False,
                                      False, False, False, False, False, False,
                                      False, False, False, False, False, False,
                                      True, True, False, True, True,
                                      False, False, False, False, False, False,
                                      False, False, False, False, False, False),
                             Nothing,
                             New norrarix(CInt(dr("NorrarixID")),
                                New client(dr("ClientID"), dr("Clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0),
                                "",
                                New OceanMaster(CInt(dr("OceanmasterID")), CDate(dr("eta")), "", 0, dr("Billoflading"),
                                "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected",
                                Nothing, New vessel(0, dr("Vesselname"), Nothing, "", "", "", "", ""),
                                "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "",
                                0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7),
                                dr("housebilloflading"), 0, 0, "", "", Nothing, Nothing, False, False, "",
                                Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0,
                                "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing,
                                "", "", "", Nothing, "", "", "", "", "", Nothing),
                                dr("Remarks"),
                                dr("ReadyforBilling"),
                                Nothing,
                                CDate(dr("DateOfDeparture")),
                                dr("PortCallNumber"),
                                dr("CallType"),
                                dr("PortCallStatus"),
                                dr("PortCallPurpose"))
                    End While
                    dr.Close()
                    Return pc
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
    ''' Takes no filter; the procedure decides which calls count as pending. Unlike the other
    ''' readers, this one also fills the voyage and the discharge terminal name.
    ''' </summary>
    Public Function selectPortCallsPending() As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectportcallsPending"
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    Dim pc As portcall
                    Dim list As ArrayList = New ArrayList()
                    While dr.Read()
                        ' This differs from the other full-row readers in two arguments.
                        ' OceanMaster receives the Voyage column third, where they pass an empty
                        ' string. A terminal with id 0 and the dischargeterminalname column takes
                        ' the place of one of their Nothing values. Every other argument matches
                        ' theirs.
                        pc = New portcall(CInt(dr("PortCallID")),
                                          CDate(dr("StartDate")),
                                          CDate(dr("DateOfArrival")),
                                          New User(CInt(dr("UserID")), "", "", "", "", Nothing, "",
                                                   True, True, True, True, True, True,
                                                   False, False, False, False, False, False,
                                                   False, False, False, False, False, False,
                                                   False, False, False, False, False, False,
                                                   True, True, False, True, True,
                                                   False, False, False, False, False, False,
                                                   False, False, False, False, False, False),
                                          Nothing,
                                          New norrarix(CInt(dr("NorrarixID")),
                                                         New client(dr("ClientID"), dr("Clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0),
                                                         "",
                                                         New OceanMaster(CInt(dr("OceanmasterID")), CDate(dr("eta")), dr("Voyage"), 0, dr("Billoflading"),
                                                                         "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected",
                                                                         Nothing, New vessel(0, dr("Vesselname"), Nothing, "", "", "", "", ""),
                                                                         "", Nothing, Nothing, "", "", Nothing, "", Nothing,
                                                                         New terminal(0, dr("dischargeterminalname"), Nothing, ""),
                                                                         Nothing, "", "", "", Nothing, "", "",
                                                                         0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7),
                                                         dr("housebilloflading"), 0, 0, "", "", Nothing, Nothing, False, False, "",
                                                         Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0,
                                                         "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing,
                                                         "", "", "", Nothing, "", "", "", "", "", Nothing),
                                          dr("Remarks"),
                                          dr("ReadyforBilling"),
                                          Nothing,
                                          CDate(dr("DateOfDeparture")),
                                          dr("PortCallNumber"),
                                          dr("CallType"),
                                          dr("PortCallStatus"),
                                          dr("PortCallPurpose"))
                        list.Add(pc)
                    End While
                    dr.Close()
                    Return list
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
    ''' Each row becomes a portcall with only CallType set, uppercased by the setter. The twelfth
    ''' constructor argument is pCallType, so its position alone picks the field. The query takes
    ''' every column but reads only PortCallType.
    ''' </summary>
    Public Function selectPortCallTypes() As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' A plain text query with no parameters. Each row must expose a PortCallType
                    ' column; if it does not, dr() throws, the message box shows and Nothing is
                    ' returned.
                    .CommandText = "select * from portcalltypes"
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    Dim pc As portcall
                    Dim list As ArrayList = New ArrayList()
                    While dr.Read()
                        ' CStr of a DBNull throws, so a single NULL type ends the whole read with
                        ' the message box and Nothing. The rows already read before it are lost.
                        pc = New portcall(0,
                                         Nothing,
                                         Nothing,
                                          Nothing,
                                          Nothing,
                                          Nothing,
                                "",
                                False,
                                Nothing,
                                Nothing,
                                "",
                                CStr(dr("PortCallType")),
                                "", "")
                        list.Add(pc)
                    End While
                    dr.Close()
                    Return list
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
    ''' Same pattern as selectPortCallTypes, but the value goes in the thirteenth argument,
    ''' pPortCallStatus.
    ''' </summary>
    Public Function selectPortCallStatus() As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from portcallstatus"
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    Dim pc As portcall
                    Dim list As ArrayList = New ArrayList()
                    While dr.Read()
                        ' A NULL status fails CStr in the same way, ending the whole read with the
                        ' message box and Nothing, as in selectPortCallTypes.
                        pc = New portcall(0,
                                         Nothing,
                                         Nothing,
                                          Nothing,
                                          Nothing,
                                          Nothing,
                                "",
                                False,
                                Nothing,
                                Nothing,
                                "",
                                "",
                                CStr(dr("PortCallStatus")),
                    "")
                        list.Add(pc)
                    End While
                    dr.Close()
                    Return list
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
    ''' Same pattern again, with the value in the fourteenth argument, pPortCallPurpose.
    ''' </summary>
    Public Function selectPortCallPurposes() As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from portcallpurposes"
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    Dim pc As portcall
                    Dim list As ArrayList = New ArrayList()
                    While dr.Read()
                        ' The purpose is the fourteenth and final argument passed. BerthDate, the
                        ' fifteenth parameter, is omitted and so takes its default.
                        pc = New portcall(0,
                                          Nothing,
                                          Nothing,
                                          Nothing,
                                          Nothing,
                                          Nothing,
                                "",
                                False,
                                Nothing,
                                Nothing,
                                "",
                                "",
                                "",
                                CStr(dr("PortCallPurpose")))
                        list.Add(pc)
                    End While
                    dr.Close()
                    Return list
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
    ''' This overload is chosen by argument type: a call with two Date arguments binds here and
    ''' sends them as pDate1 and pDate2. The String version below calls a different procedure.
    ''' </summary>
    Public Function selectFreightProcessingFeesPaid(dat1 As Date, dat2 As Date) As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectFreightProcessingFeesPaid"
                    ' Both dates are bound as full DateTime values, so any time of day in dat1 or
                    ' dat2 reaches the procedure unchanged.
                    .Parameters.AddWithValue("pDate1", dat1)
                    .Parameters.AddWithValue("pDate2", dat2)
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    Dim list As ArrayList = New ArrayList()
                    While dr.Read()
                    End While
                    dr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached after the message box or when connect() returns False.
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the origin column of the last row read. With no rows it returns 0. After an error it
    ''' also returns 0, because Return Nothing on a Decimal yields 0. A NULL origin fails CDec and
    ''' takes the error path.
    ''' </summary>
    Public Function selectFreightOriginAdminFee(dat1 As Date, dat2 As Date) As Decimal
        Dim cmd As MySqlCommand = New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectFreightInvoiceOriginFee"
                    ' This procedure takes pDateFrom and pDateTo, whereas the fee readers use
                    ' pDate1 and pDate2. Stored-procedure parameters are matched by name, so these
                    ' names must be the ones the procedure declares.
                    .Parameters.AddWithValue("pDateFrom", dat1)
                    .Parameters.AddWithValue("pDateTo", dat2)
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    ' A Decimal starts at 0, so no rows give 0. Each row overwrites the total
                    ' instead of adding to it: rows with origin 10, 20 and 30 return 30, not 60.
                    Dim total As Decimal
                    While dr.Read()
                        total = CDec(dr("origin"))
                    End While
                    dr.Close()
                    Return total
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Because this also yields 0, a caller cannot tell an error from an empty result or a
        ' genuine zero amount.
        Return Nothing
    End Function

    ''' <summary>
    ''' Same rules as selectFreightOriginAdminFee. The procedure must return its amount in a column
    ''' named origin.
    ''' </summary>
    Public Function selectFreightInvoiceCommission(dat1 As Date, dat2 As Date) As Decimal
        Dim cmd As MySqlCommand = New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectFreightInvoiceCommission"
                    .Parameters.AddWithValue("pDateFrom", dat1)
                    .Parameters.AddWithValue("pDateTo", dat2)
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    Dim total As Decimal
                    While dr.Read()
                        ' If the procedure returns its amount under any other column name, dr()
                        ' throws, and the method returns 0 after the message box.
                        total = CDec(dr("origin"))
                    End While
                    dr.Close()
                    Return total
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
    ''' Same rules as selectFreightOriginAdminFee, but the total comes from the TonnageDeclared
    ''' column.
    ''' </summary>
    Public Function selectOriginFreightProcessingFeesPaid(dat1 As Date, dat2 As Date) As Decimal
        Dim cmd As MySqlCommand = New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectOriginFreightProcessingFeesPaid"
                    ' Uses pDate1 and pDate2, the same names as the date-range
                    ' selectFreightProcessingFeesPaid.
                    .Parameters.AddWithValue("pDate1", dat1)
                    .Parameters.AddWithValue("pDate2", dat2)
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    Dim total As Decimal
                    While dr.Read()
                        ' The last-row rule of selectFreightOriginAdminFee applies: one row
                        ' holding 12.5 gives 12.5, and no rows give 0.
                        total = CDec(dr("TonnageDeclared"))
                    End While
                    dr.Close()
                    Return total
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
    ''' A call with one String binds to this overload and two Dates bind to the date-range version.
    ''' This one calls selectFreightProcessingFeesPaidObject and passes the string as pvar.
    ''' </summary>
    Public Function selectFreightProcessingFeesPaid(var As String) As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectFreightProcessingFeesPaidObject"
                    ' var is passed as a bound parameter value, so quotes or other SQL characters
                    ' in it stay data.
                    .Parameters.AddWithValue("pvar", var)
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    Dim list As ArrayList = New ArrayList()
                    While dr.Read()
                    End While
                    dr.Close()
                    Return list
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
    ''' Same shape as the String overload of selectFreightProcessingFeesPaid, with the NotPaid
    ''' procedure and the same pvar parameter.
    ''' </summary>
    Public Function selectFreightProcessingFeesNotPaid(var As String) As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectFreightProcessingFeesNotPaidObject"
                    .Parameters.AddWithValue("pvar", var)
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    Dim list As ArrayList = New ArrayList()
                    While dr.Read()
                    End While
                    dr.Close()
                    Return list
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
    Public Function selectfreightpayment() As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectfreightpayments"
                    ' Needs both Norrarix and its consignee set, since the client id is read from
                    ' the consignee. Nothing in either throws inside Try, and the empty Catch
                    ' turns that into a silent Nothing.
                    .Parameters.AddWithValue("pclientid", Me.Norrarix.consignee.clientid)
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    Dim clientpayments As ArrayList = New ArrayList()
                    While dr.Read()
                    End While
                    dr.Close()
                    Return clientpayments
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached after any error, with no message, or when connect() returns False.
        Return Nothing
    End Function

    ''' <summary>
    ''' A date-range reader that calls selectFreightLinePayments. Like selectfreightpayment, it
    ''' shows no message on failure and returns Nothing.
    ''' </summary>
    Public Function selectLinefreightpayment(dtfrm As Date, dtTo As Date) As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectFreightLinePayments"
                    ' pDateFrom and pDateTo are bound as DateTime values, including their time
                    ' part.
                    .Parameters.AddWithValue("pDateFrom", dtfrm)
                    .Parameters.AddWithValue("pDateTo", dtTo)
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    Dim clientpayments As ArrayList = New ArrayList()
                    While dr.Read()
                    End While
                    dr.Close()
                    Return clientpayments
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
    ''' Returns objects that carry only PortCallID. Errors are swallowed with no message, and
    ''' Nothing is returned.
    ''' </summary>
    Public Function selectinvoicepaymentdetails() As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectinvoicepaymentdetails"
                    ' The procedure takes no parameters and no property of Me is read, so any
                    ' instance can make this call.
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    Dim pc As portcall
                    Dim portcalls As ArrayList = New ArrayList()
                    While dr.Read()
                        ' Only the first constructor argument is given, so the rest keep their
                        ' defaults. The empty strings make the uppercasing getters safe to read,
                        ' the links are Nothing and the dates are Date.MinValue. A NULL PortCallID
                        ' fails CInt, and the silent Catch returns Nothing.
                        pc = New portcall(CInt(dr("PortCallID")))
                        portcalls.Add(pc)
                    End While
                    dr.Close()
                    Return portcalls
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
    ''' Requires Norrarix to be set. PortCallID holds the payment id and Remarks the NatureOfCargo
    ''' text, uppercased by the setter. Errors are swallowed with no message, and Nothing is
    ''' returned.
    ''' </summary>
    Public Function selectFreightPaymentByHouse() As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectClientFreightPayments"
                    ' The procedure parameter is named pHouseID but receives Norrarix.norrarixid.
                    ' Norrarix must be set, or the silent Catch returns Nothing.
                    .Parameters.AddWithValue("pHouseID", Norrarix.norrarixid)
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    Dim est As portcall
                    Dim ests As ArrayList = New ArrayList()
                    While dr.Read()
                            ' paymentid goes into PortCallID, and NatureOfCargo goes into the
                            ' seventh argument, pRemarks, where the setter uppercases it.
                            ' StartDate stays Date.MinValue. A DBNull in NatureOfCargo or
                            ' DateOfArrival fails conversion, and with the empty Catch the call
                            ' returns Nothing.
                            est = New portcall(CInt(dr("paymentid")),
                                         Nothing,
                                         CDate(dr("DateOfArrival")),
                                         Nothing,
                                         Nothing,
                                         Nothing,
                             dr("NatureOfCargo"),
                             False,
                             Nothing,
                             Nothing,
                             "",
                             "",
                             "",
                             "",
                             Nothing)
                        ests.Add(est)
                    End While
                    dr.Close()
                    Return ests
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
    ''' With no rows this returns a default portcall, not Nothing. With several rows the last one
    ''' wins. Errors are swallowed and yield Nothing.
    ''' </summary>
    Public Function selectfreightid() As portcall
        Dim cmd As MySqlCommand = New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' A plain query with no filter and no parameters, so every NorrarixID in
                    ' freightids is read.
                    .CommandText = "select NorrarixID from freightids"
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    ' Starts from a default portcall rather than Nothing, so an empty table
                    ' returns an object whose Norrarix is Nothing. To detect no rows, a caller
                    ' must check Norrarix, not the result itself.
                    Dim houseid As portcall = New portcall()
                    While dr.Read()
                        ' NorrarixID lands in the sixth argument, pNorrarix, wrapped in a norrarix
                        ' built from that id alone. The Nothing values before it leave StartDate
                        ' and DateOfArrival at Date.MinValue and userdetail and invoice empty.
                        houseid = New portcall(0, Nothing, Nothing, Nothing, Nothing, New norrarix(CInt(dr("NorrarixID"))))
                    End While
                    dr.Close()
                    Return houseid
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
    ''' Returns True when ExecuteNonQuery reports a nonzero count and False when it reports zero.
    ''' Errors are swallowed, and Return Nothing on a Boolean yields False.
    ''' </summary>
    Public Function Enterfreightid() As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editfreightpaymentfreight"
                    ' Only norrarixid is sent. A Nothing Norrarix is caught silently and the
                    ' method returns False.
                    .Parameters.AddWithValue("pNorrarixID", Me.Norrarix.norrarixid)
                    Dim i As Integer = .ExecuteNonQuery
                    Return CBool(i)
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
    ''' Requires userdetail and Norrarix. Returns False on error without a message. When connect()
    ''' returns False, the function reaches its end with no Return and yields the Boolean default,
    ''' False.
    ''' </summary>
    Public Function editfreightpayment() As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editfreightpayment"
                    ' Only PortCallID, userid and norrarixid are sent. The dates, strings and
                    ' ReadyforBilling of this object are not read.
                    .Parameters.AddWithValue("pPortCallID", Me.PortCallID)
                    .Parameters.AddWithValue("puserid", Me.userdetail.userid)
                    .Parameters.AddWithValue("pNorrarixID", Me.Norrarix.norrarixid)
                    .ExecuteNonQuery()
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
    ''' Sends only PortCallID, the user id and DateOfArrival. Shows a message box on error and
    ''' returns False.
    ''' </summary>
    Public Function editTonnageDeclared() As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand()
        Try
            ' If connect() returns False, the function ends without a Return and yields False, the
            ' same value as after an error, so the caller cannot tell the two cases apart.
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editTonnageDeclared"
                    .Parameters.AddWithValue("pPortCallID", Me.PortCallID)
                    .Parameters.AddWithValue("puserid", Me.userdetail.userid)
                    ' DateOfArrival is the only data value besides the two ids. An unset one goes
                    ' out as Date.MinValue.
                    .Parameters.AddWithValue("pDateOfArrival", Me.DateOfArrival)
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

    ''' <summary>
    ''' PortCallID carries the payment id here, as returned by the add payment methods. Returns 1
    ''' when the procedure ran and 0 after an error or when connect() returns False.
    ''' </summary>
    Public Function deletefreightpayment() As Integer
        Dim cmd As MySqlCommand = New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "DeleteAdminFeePayment"
                    ' The payment id travels in PortCallID, so it must be set before the call, for
                    ' instance from the object that addfreightpayment returns.
                    .Parameters.AddWithValue("pPayID", Me.PortCallID)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            ' Uses an exclamation icon and an empty title, unlike the plain MsgBox calls in the
            ' other methods. Catch has no Return, so execution falls through to Return 0.
            MsgBox(ex.Message(), MsgBoxStyle.Exclamation, "")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' frID is sent as the house id together with the amount. Returns 1 when the procedure ran and
    ''' 0 otherwise.
    ''' </summary>
    Public Function deleteLinefreightpayment(payid As Integer, amt As Decimal, frID As Integer) As Integer
        Dim cmd As MySqlCommand = New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletefreightpayment"
                    ' Parameters are added in the order payid, frID, amt rather than in the
                    ' argument order. Stored-procedure parameters are bound by name, so the order
                    ' of these calls does not matter.
                    .Parameters.AddWithValue("pPaymentid", payid)
                    .Parameters.AddWithValue("pNorrarixID", frID)
                    .Parameters.AddWithValue("pAmount", amt)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            ' Same message style as deletefreightpayment. The method then reaches Return 0.
            MsgBox(ex.Message(), MsgBoxStyle.Exclamation, "")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' A call with two String arguments binds to this overload, which sends them as pmonth and
    ''' pyear to selectFreightPaymentList.
    ''' </summary>
    Public Function selectPaymentList(month As String, year As String) As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectFreightPaymentList"
                    ' Both strings are sent exactly as given, so 03 and 3 reach the procedure as
                    ' different values.
                    .Parameters.AddWithValue("pmonth", month)
                    .Parameters.AddWithValue("pyear", year)
                    Dim sqldr As MySqlDataReader = .ExecuteReader()

                    Dim balsts As ArrayList = New ArrayList()
                    sqldr.Close()
                    Return balsts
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
    ''' A call with two Dates binds here. It calls the same procedure as the month and year version
    ''' but binds pdatefrom and pdateto instead of pmonth and pyear.
    ''' </summary>
    Public Function selectPaymentList(datefrom As Date, dateto As Date) As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectFreightPaymentList"
                    ' Both dates go out as DateTime values, with any time part intact.
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    Dim sqldr As MySqlDataReader = .ExecuteReader()

                    Dim pays As ArrayList = New ArrayList()
                    While sqldr.Read()
                    End While
                    sqldr.Close()
                    Return pays
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached after the message box or when connect() returns False.
        Return Nothing
    End Function


End Class
