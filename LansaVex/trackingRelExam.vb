' Holds one shipment's release and examination record and moves it to and from MySQL through
' stored procedures. A caller fills the properties, usually through the optional-argument
' constructor, then calls addRelExam or editRelExam to write them, or selectRelExam to build a
' list of fresh instances from the rows stored for an item id. Every database method follows one
' pattern: connect() must return True, the command is bound to _cn, parameters come from the
' instance, and a Finally block closes the connection and disposes the command whether the call
' returned or threw. Errors are caught and turned into False, 0 or Nothing results, with a message
' box only in addRelExam and deleteRelExam. A smaller path reads and adds the status texts kept in
' trackingexaminationstatus.
Imports MySql.Data.MySqlClient
Imports System.Globalization
''' <summary>
''' Release and examination tracking for one ocean house shipment, identified through
''' myitem.norrarixid. Every database method below reads that id or the status text from this
''' instance.
''' </summary>
<Serializable>
Public Class trackingRelExam
    ''' <summary>
    ''' The norrarix whose norrarixid keys every per-shipment procedure call. Add, edit, delete and
    ''' the Saturday methods all dereference it, so it must be set before any of them runs.
    ''' </summary>
    Private _item As norrarix
    Private _ShipReleaseDate As DateTime
    Private _ShippinglineCharges As Decimal
    Private _TerminalCharges As Decimal
    Private _TerminalReleaseDate As DateTime
    Private _compliance As trackingcompliance
    Private _examEndDate As DateTime
    Private _examStartDate As DateTime
    Private _relNotes As String
    ''' <summary>
    ''' Of the demurrage values, only the amount, the two paid-by figures and the paid date are sent
    ''' by editRelExam and read back by selectRelExam. The flag, currency, type and reason are only
    ''' held on the instance.
    ''' </summary>
    Private _ExamDemurrage As Boolean
    Private _ExamDemurrageAmount As Decimal
    Private _DemurrageCurrency As freightcurrency
    Private _ExamDemurragePaidByConsignee As Decimal
    Private _ExamDemurragePaidByCompany As Decimal
    Private _ExamDemurrageType As String
    Private _ExamReasonForDemurrage As String
    Private _ExamDemurragePaidDate As DateTime
    Private _task As task
    ''' <summary>
    ''' The MDA inspection flag and date are written by both addRelExam and editRelExam.
    ''' </summary>
    Private _MDAInspection As Boolean
    Private _DateMDAInspection As DateTime
    ''' <summary>
    ''' editRelExam sends this employee's employeeid, so it must be set before that call. addRelExam
    ''' does not use it.
    ''' </summary>
    Private _Employee As employee
    Private _DateUpdated As DateTime
    ''' <summary>
    ''' addRelExam and editRelExam both send this user's userid. A Nothing here makes either of them
    ''' return False.
    ''' </summary>
    Private _user As User
    Private _destination As String
    Private _Saturday As Boolean

    Property myitem() As norrarix
        Get
            Return _item
        End Get
        Set(ByVal value As norrarix)
            _item = value
        End Set
    End Property

    Property TerminalReleaseDate() As DateTime
        Get
            Return _TerminalReleaseDate
        End Get
        Set(ByVal value As DateTime)
            _TerminalReleaseDate = value
        End Set
    End Property

    Property ShipReleaseDate() As DateTime
        Get
            Return _ShipReleaseDate
        End Get
        Set(ByVal value As DateTime)
            _ShipReleaseDate = value
        End Set
    End Property

    Property examEndDate() As DateTime
        Get
            Return _examEndDate
        End Get
        Set(ByVal value As DateTime)
            _examEndDate = value
        End Set
    End Property

    Property relNotes() As String
        Get
            Return _relNotes
        End Get
        Set(ByVal value As String)
            _relNotes = value
        End Set
    End Property

    Property examStartDate() As DateTime
        Get
            Return _examStartDate
        End Get
        Set(ByVal value As DateTime)
            _examStartDate = value
        End Set
    End Property

    Property compliance() As trackingcompliance
        Get
            Return _compliance
        End Get
        Set(ByVal value As trackingcompliance)
            _compliance = value
        End Set
    End Property

    Property Task() As task
        Get
            Return _task
        End Get
        Set(ByVal value As task)
            _task = value
        End Set
    End Property

    Property MDAInspection() As Boolean
        Get
            Return _MDAInspection
        End Get
        Set(ByVal value As Boolean)
            _MDAInspection = value
        End Set
    End Property

    Property DateMDAInspection() As DateTime
        Get
            Return _DateMDAInspection
        End Get
        Set(ByVal value As DateTime)
            _DateMDAInspection = value
        End Set
    End Property

    Property Employee() As employee
        Get
            Return _Employee
        End Get
        Set(ByVal value As employee)
            _Employee = value
        End Set
    End Property

    Property ShippinglineCharges() As Decimal
        Get
            Return _ShippinglineCharges
        End Get
        Set(ByVal value As Decimal)
            _ShippinglineCharges = value
        End Set
    End Property

    Property TerminalCharges() As Decimal
        Get
            Return _TerminalCharges
        End Get
        Set(ByVal value As Decimal)
            _TerminalCharges = value
        End Set
    End Property

    Property DateUpdated() As DateTime
        Get
            Return _DateUpdated
        End Get
        Set(ByVal value As DateTime)
            _DateUpdated = value
        End Set
    End Property

    Property User() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property

    Property Destination() As String
        Get
            Return _destination
        End Get
        Set(ByVal value As String)
            _destination = value
        End Set
    End Property
    Property ExamDemurrage() As Boolean
        Get
            Return _ExamDemurrage
        End Get
        Set(ByVal value As Boolean)
            _ExamDemurrage = value
        End Set
    End Property
    Property ExamDemurrageAmount() As Decimal
        Get
            Return _ExamDemurrageAmount
        End Get
        Set(ByVal value As Decimal)
            _ExamDemurrageAmount = value
        End Set
    End Property
    Property DemurrageCurrency() As freightcurrency
        Get
            Return _DemurrageCurrency
        End Get
        Set(ByVal value As freightcurrency)
            _DemurrageCurrency = value
        End Set
    End Property
    Property ExamDemurragePaidByConsignee() As Decimal
        Get
            Return _ExamDemurragePaidByConsignee
        End Get
        Set(ByVal value As Decimal)
            _ExamDemurragePaidByConsignee = value
        End Set
    End Property
    Property ExamDemurragePaidByCompany() As Decimal
        Get
            Return _ExamDemurragePaidByCompany
        End Get
        Set(ByVal value As Decimal)
            _ExamDemurragePaidByCompany = value
        End Set
    End Property
    Property ExamDemurrageType() As String
        Get
            Return _ExamDemurrageType
        End Get
        Set(ByVal value As String)
            _ExamDemurrageType = value
        End Set
    End Property
    Property ExamDemurragePaidDate() As DateTime
        Get
            Return _ExamDemurragePaidDate
        End Get
        Set(ByVal value As DateTime)
            _ExamDemurragePaidDate = value
        End Set
    End Property
    Property ExamReasonForDemurrage() As String
        Get
            Return _ExamReasonForDemurrage
        End Get
        Set(ByVal value As String)
            _ExamReasonForDemurrage = value
        End Set
    End Property
    Property Saturday() As Boolean
        Get
            Return _Saturday
        End Get
        Set(ByVal value As Boolean)
            _Saturday = value
        End Set
    End Property
    ''' <summary>
    ''' Every parameter is optional so that readers can fill only the columns they have, by
    ''' position. An omitted Date arrives as DateTime.MinValue and an omitted Decimal as 0.
    ''' ExamDemurrage, DemurrageCurrency and ExamDemurrageType have no parameter, so they stay at
    ''' their defaults. The constructor never touches the database.
    ''' </summary>
    Sub New(Optional pitem As norrarix = Nothing, Optional pShipReleaseDate As Date = Nothing, Optional pTerminalReleaseDate As Date = Nothing,
            Optional pexamStartDate As Date = Nothing, Optional pexamEndDate As Date = Nothing, Optional pcompliance As trackingcompliance = Nothing,
            Optional prelNotes As String = "", Optional pTask As task = Nothing, Optional pMDAInspection As Boolean = False, Optional pDateMDAInspection As Date = Nothing,
            Optional pEmployee As employee = Nothing, Optional pShippinglineCharges As Decimal = Nothing, Optional pTerminalCharges As Decimal = Nothing,
            Optional pDateUpdated As DateTime = Nothing, Optional pExamUser As User = Nothing, Optional pDestination As String = "",
            Optional pExamDemurrageAmount As Decimal = 0, Optional pExamDemurragePaidByConsignee As Decimal = 0, Optional pExamDemurragePaidByCompany As Decimal = 0,
            Optional pExamDemurragePaidDate As Date = Nothing, Optional pExamReasonForDemurrage As String = "", Optional pSaturday As Boolean = False,
            Optional pExaminationStatus As String = "")
        myitem = pitem
        ShipReleaseDate = pShipReleaseDate
        TerminalReleaseDate = pTerminalReleaseDate
        examEndDate = pexamEndDate
        examStartDate = pexamStartDate
        relNotes = prelNotes
        compliance = pcompliance
        Task = pTask
        MDAInspection = pMDAInspection
        DateMDAInspection = pDateMDAInspection
        Employee = pEmployee
        ShippinglineCharges = pShippinglineCharges
        TerminalCharges = pTerminalCharges
        DateUpdated = pDateUpdated
        User = pExamUser
        Destination = pDestination
        ExamDemurrageAmount = pExamDemurrageAmount
        ExamDemurragePaidByCompany = pExamDemurragePaidByCompany
        ExamDemurragePaidDate = pExamDemurragePaidDate
        ExamDemurragePaidByConsignee = pExamDemurragePaidByConsignee
        ExamReasonForDemurrage = pExamReasonForDemurrage
        Saturday = pSaturday
        ' ExaminationStatus is the auto-property declared further down. Its value later goes out
        ' as pExaminationStatus in editRelExam.
        ExaminationStatus = pExaminationStatus
    End Sub

    ''' <summary>
    ''' Inserts through addtrackingRelExam using the item id, the release and exam dates, the notes,
    ''' the MDA values, the update date and the user id. Destination, charges, employee, demurrage
    ''' and status are not sent. The four Boolean arguments go straight through as pShipRel,
    ''' pTermRel, pExamStart and pExamEnd. If connect() fails, the function ends without a Return,
    ''' which gives False.
    ''' </summary>
    Function addRelExam(shipR As Boolean, termRel As Boolean,
                        exmStart As Boolean, exmEnd As Boolean) As Boolean
        Dim cmd As New MySqlCommand
        Dim TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addtrackingRelExam"
                    .Parameters.AddWithValue("pitemid", myitem.norrarixid)
                    .Parameters.AddWithValue("pShipReleaseDate", ShipReleaseDate)
                    .Parameters.AddWithValue("pTerminalReleaseDate", TerminalReleaseDate)
                    .Parameters.AddWithValue("pexamEndDate", examEndDate)
                    .Parameters.AddWithValue("pexamStartDate", examStartDate)
                    .Parameters.AddWithValue("prelNotes", relNotes)
                    .Parameters.AddWithValue("pShipRel", shipR)
                    .Parameters.AddWithValue("pTermRel", termRel)
                    .Parameters.AddWithValue("pExamStart", exmStart)
                    .Parameters.AddWithValue("pExamEnd", exmEnd)
                    .Parameters.AddWithValue("pMDAInspection", MDAInspection)
                    .Parameters.AddWithValue("pDateMDAInspection", DateMDAInspection)
                    .Parameters.AddWithValue("pDateUpdated", DateUpdated)
                    .Parameters.AddWithValue("pUserID", User.userid)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            ' Any error lands here and is shown to the user, whether from the database or from a
            ' Nothing myitem or User. The other write methods return False without a message.
            MsgBox(ex.Message)
            Return False
        Finally
            ' Runs after both the Return True and the Return False, so the connection is closed
            ' and the command disposed on every path.
            With cmd
                .Parameters.Clear()
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
    End Function

    ''' <summary>
    ''' Reads all rows for the given pitemid through selecttrackingRelExam. It does not use myitem,
    ''' so the current instance only serves as a way to make the call. Each row becomes a new
    ''' trackingRelExam, and the list is empty when no rows match. If connect() fails or any row
    ''' throws, the empty Catch lets the function end without a Return. The caller then gets Nothing
    ''' rather than a list and must check for it.
    ''' </summary>
    Function selectRelExam(ByVal pitemid As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selecttrackingRelExam"
                    .Parameters.AddWithValue("pitemid", pitemid)
                    rdr = .ExecuteReader
                    Dim list As New ArrayList
                    While rdr.Read
                        ' Arguments are positional against the constructor. The blank slots skip
                        ' compliance, employee, user, demurrage reason and Saturday, so those stay
                        ' Nothing or False. Only ShippinglineReleaseDate and relNotes are checked
                        ' for DBNull, and a NULL ship release date becomes 1 January 2001. A NULL
                        ' in any other column fails its conversion and aborts the whole read.
                        ' ExamStamp fills DateUpdated, and ExamDemurrageDatePaid fills
                        ' ExamDemurragePaidDate.
                        Dim relEx As New trackingRelExam(New norrarix(rdr("norrarixid")),
                                                         IIf(rdr("ShippinglineReleaseDate") Is DBNull.Value, CDate("01-01-2001"), rdr("ShippinglineReleaseDate")),
                                                         rdr("TerminalReleaseDate"), rdr("examStartDate"),
                                                         rdr("examEndDate"), , IIf(rdr("relNotes") Is DBNull.Value, "", rdr("relNotes")),
                                                         New task(rdr("taskid")), rdr("MDAInspection"), rdr("DateMDAInspection"),
                                                         , rdr("ShippingLineCharges"), rdr("TerminalCharges"), rdr("ExamStamp"), ,
                                                         rdr("Destination"), rdr("ExamDemurrageAmount"), rdr("ExamDemurragePaidByConsignee"), rdr("ExamDemurragePaidByCompany"), rdr("ExamDemurrageDatePaid"), , , rdr("ExaminationStatus"))
                        list.Add(relEx)
                    End While
                    rdr.Close()
                    .Connection.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Updates the record for myitem through edittrackingRelExamDem. It sends everything addRelExam
    ''' sends plus destination, terminal charges, the employee id, the four stored demurrage values,
    ''' vrfb as pRFB and ExaminationStatus. ShippinglineCharges is not sent. A Nothing Employee or
    ''' User throws before the call, and the method returns False with no message. A failed
    ''' connect() also gives False.
    ''' </summary>
    Function editRelExam(shipR As Boolean, termRel As Boolean,
                         exmStart As Boolean, exmEnd As Boolean, Optional vrfb As Boolean = False) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "edittrackingRelExamDem"
                    .Parameters.AddWithValue("pitemid", myitem.norrarixid)
                    .Parameters.AddWithValue("pShipReleaseDate", ShipReleaseDate)
                    .Parameters.AddWithValue("pDestination", Destination)
                    .Parameters.AddWithValue("pTerminalReleaseDate", TerminalReleaseDate)
                    .Parameters.AddWithValue("pTerminalCharges", TerminalCharges)
                    .Parameters.AddWithValue("pexamEndDate", examEndDate)
                    .Parameters.AddWithValue("pexamStartDate", examStartDate)
                    .Parameters.AddWithValue("prelNotes", relNotes)
                    .Parameters.AddWithValue("pShipRel", shipR)
                    .Parameters.AddWithValue("pTermRel", termRel)
                    .Parameters.AddWithValue("pExamStart", exmStart)
                    .Parameters.AddWithValue("pExamEnd", exmEnd)
                    .Parameters.AddWithValue("pEmpID", Employee.employeeid)
                    .Parameters.AddWithValue("pMDAInspection", MDAInspection)
                    .Parameters.AddWithValue("pDateMDAInspection", DateMDAInspection)
                    .Parameters.AddWithValue("pDateUpdated", DateUpdated)
                    .Parameters.AddWithValue("pUserID", User.userid)
                    .Parameters.AddWithValue("pDemurragePaidByClient", ExamDemurragePaidByConsignee)
                    .Parameters.AddWithValue("pDemurragePaidByCompany", ExamDemurragePaidByCompany)
                    ' If ExamDemurragePaidDate was never assigned, it still holds
                    ' DateTime.MinValue and is sent as that value.
                    .Parameters.AddWithValue("pDemurrageDatePaid", ExamDemurragePaidDate)
                    .Parameters.AddWithValue("pDemurrageAmount", ExamDemurrageAmount)
                    .Parameters.AddWithValue("pRFB", vrfb)
                    .Parameters.AddWithValue("pExaminationStatus", ExaminationStatus)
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
    ''' Records the shipment against the given date through the SetForSaturday procedure. Returns
    ''' True once the procedure has run, and False on any exception or a failed connect().
    ''' </summary>
    Function SetForSaturday(dat As Date) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SetForSaturday"
                    ' This is keyed only by the shipment's norrarixid. The Saturday property
                    ' itself is not read or changed.
                    .Parameters.AddWithValue("pNorraRixID", myitem.norrarixid)
                    .Parameters.AddWithValue("pDate", dat)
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
    ''' Counterpart of SetForSaturday. It passes only the norrarixid, with no date argument, and
    ''' returns False on any exception or a failed connect().
    ''' </summary>
    Function RemoveFromSaturday() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "RemoveFromSaturday"
                    .Parameters.AddWithValue("pNorraRixID", myitem.norrarixid)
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
    ''' Reports whether the shipment has a Saturday entry. For shipment 42 with a matching row, the
    ''' result is 42. A thrown exception and a failed connect() also return 0, so a 0 does not
    ''' separate "no entry" from an error.
    ''' </summary>
    Function SelectBLSaturdayJob() As Integer
        Dim cmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectBLSaturdayJob"
                    .Parameters.AddWithValue("pNorrarixID", myitem.norrarixid)
                    rdr = .ExecuteReader
                    ' Nothing for an Integer is 0. The value is the norrarixid of the last row
                    ' read, so 0 means no Saturday row for this shipment.
                    Dim val As Integer = Nothing
                    While rdr.Read
                        val = rdr("norrarixid")
                    End While
                    rdr.Close()
                    .Connection.Close()
                    Return val
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Deletes the record for myitem. Returns 1 on success and 0 otherwise, because both Return
    ''' Nothing and a missing Return give 0 for an Integer.
    ''' </summary>
    Function deleteRelExam() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteRelExam"
                    .Parameters.AddWithValue("pitemid", myitem.norrarixid)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return 1
                End With
            End If
        Catch ex As MySqlException
            ' MySQL error 1451 is the foreign-key failure raised when other rows still reference
            ' the row being deleted, and it gets its own message. Any other MySqlException is
            ' dropped without a message and the method returns 0. Because this Catch comes first,
            ' the general handler below only sees non-MySQL errors, such as a Nothing myitem.
            If ex.Number = 1451 Then
                MsgBox("trackingidf in use", MsgBoxStyle.Critical, "Cannot delete")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Set by the constructor's last argument and filled by selectRelExam from the
    ''' ExaminationStatus column. editRelExam and AddExaminationTrackingStatus send it.
    ''' </summary>
    Public Property ExaminationStatus As String

    ''' <summary>
    ''' Adds the current ExaminationStatus text as a new entry. No shipment id is involved, so only
    ''' this property needs to be set. Returns False on an exception or a failed connect().
    ''' </summary>
    Public Function AddExaminationTrackingStatus() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddExaminationTrackingStatus"
                    .Parameters.AddWithValue("pTrackingStatus", ExaminationStatus)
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
    ''' Reads every row of trackingexaminationstatus with a plain SQL text command, the only call
    ''' here that does not use a stored procedure. Each trackingStatus value is wrapped in a new
    ''' instance. Returns Nothing on an exception or a failed connect(), and an empty list when the
    ''' table has no rows.
    ''' </summary>
    Public Function SelectExaminationTrackingStatus() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                Dim rdr As MySqlDataReader
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "Select * from trackingexaminationstatus"
                    rdr = .ExecuteReader
                    Dim list As New ArrayList
                    While rdr.Read
                        ' The value is the seventh positional argument, prelNotes, so on these
                        ' instances it is read back through relNotes. The sixth argument,
                        ' compliance, is passed explicitly as Nothing.
                        Dim relExam As New trackingRelExam(,,,,, Nothing, rdr("trackingStatus"))
                        list.Add(relExam)
                    End While
                    rdr.Close()
                    .Connection.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

End Class
