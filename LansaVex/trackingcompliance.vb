' Holds one compliance record for a house shipment and moves it to and from MySQL through three
' stored procedures. addcompliance and editcompliance both fill their commands through
' AddComplianceParameters, so the insert and update procedures receive the same sixteen named
' values taken from the properties. selectcompliance reads rows back into new instances through
' the optional-argument constructor. Each database method calls connect() and goes on only when it
' returns True, shows any exception in a message box, and closes the command's connection in its
' Finally block. Failure is reported by the return value: False from the writers and Nothing from
' the reader.
Imports MySql.Data.MySqlClient
''' <summary>
''' The compliance stage of an ocean house shipment: officers, delivery allowed, scan or exam,
''' delivery order and DO issue. deliveryallowed holds 1 (yes), 0 (no) or 2 (not chosen); scan holds
''' 1 (scan), 0 (exam) or 2 (not chosen).
''' </summary>
<Serializable()> Public Class trackingcompliance
    ''' <summary>
    ''' The house this record belongs to; only its norrarixid is sent to the database, so it must be
    ''' set before addcompliance or editcompliance.
    ''' </summary>
    Private _myitem As norrarix
    Private _complianceofficer As String
    Private _compliancedate As Date
    Private _examinationofficer As String
    Private _deliveryallowed As Integer
    Private _scan As Integer
    Private _reason As String
    ''' <summary>
    ''' Neither sent by AddComplianceParameters nor filled by selectcompliance, which passes Nothing
    ''' for it.
    ''' </summary>
    Private _task As task
    Private _BOEStatus As String
    Private _DeliveryOrderRequested As Boolean
    Private _DateDeliveryOrderRequested As Date
    Private _DOIssued As Boolean
    Private _DateDOIssued As Date
    Private _LowRisk As Boolean
    ''' <summary>
    ''' Stored in the database only as an ID; selectcompliance leaves it Nothing.
    ''' </summary>
    Private _Employee As employee
    Private _DateUpdated As Date
    ''' <summary>
    ''' Like Employee, sent only as userid and not loaded back by selectcompliance.
    ''' </summary>
    Private _user As User

    Public Property myitem() As norrarix
        Get
            Return _myitem
        End Get
        Set(ByVal value As norrarix)
            _myitem = value
        End Set
    End Property
    Public Property complianceofficer() As String
        Get
            Return _complianceofficer
        End Get
        Set(ByVal value As String)
            _complianceofficer = value
        End Set
    End Property
    Public Property compliancedate() As Date
        Get
            Return _compliancedate
        End Get
        Set(ByVal value As Date)
            _compliancedate = value
        End Set
    End Property
    Public Property examinationofficer() As String
        Get
            Return _examinationofficer
        End Get
        Set(ByVal value As String)
            _examinationofficer = value
        End Set
    End Property
    Public Property deliveryallowed() As Integer
        Get
            Return _deliveryallowed
        End Get
        Set(ByVal value As Integer)
            _deliveryallowed = value
        End Set
    End Property
    Public Property scan() As Integer
        Get
            Return _scan
        End Get
        Set(ByVal value As Integer)
            _scan = value
        End Set
    End Property
    Public Property reason() As String
        Get
            Return _reason
        End Get
        Set(ByVal value As String)
            _reason = value
        End Set
    End Property
    Public Property Task() As task
        Get
            Return _task
        End Get
        Set(ByVal value As task)
            _task = value
        End Set
    End Property
    Public Property BOEStatus() As String
        Get
            Return _BOEStatus
        End Get
        Set(ByVal value As String)
            _BOEStatus = value
        End Set
    End Property
    Public Property DeliveryOrderRequested() As Boolean
        Get
            Return _DeliveryOrderRequested
        End Get
        Set(ByVal value As Boolean)
            _DeliveryOrderRequested = value
        End Set
    End Property
    Public Property DateDeliveryOrderRequested() As Date
        Get
            Return _DateDeliveryOrderRequested
        End Get
        Set(ByVal value As Date)
            _DateDeliveryOrderRequested = value
        End Set
    End Property
    Public Property DOIssued() As Boolean
        Get
            Return _DOIssued
        End Get
        Set(ByVal value As Boolean)
            _DOIssued = value
        End Set
    End Property
    Public Property DateDOIssued() As Date
        Get
            Return _DateDOIssued
        End Get
        Set(ByVal value As Date)
            _DateDOIssued = value
        End Set
    End Property
    Public Property LowRisk() As Boolean
        Get
            Return _LowRisk
        End Get
        Set(ByVal value As Boolean)
            _LowRisk = value
        End Set
    End Property
    Public Property Employee() As employee
        Get
            Return _Employee
        End Get
        Set(ByVal value As employee)
            _Employee = value
        End Set
    End Property
    Public Property DateUpdated() As Date
        Get
            Return _DateUpdated
        End Get
        Set(ByVal value As Date)
            _DateUpdated = value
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

    ''' <summary>
    ''' Every argument is optional, so New trackingcompliance() gives empty strings, Date.MinValue
    ''' dates, 0 flags and no house, task, employee or user.
    ''' </summary>
    Public Sub New(Optional ByVal pmyitem As norrarix = Nothing, Optional ByVal pcomplianceofficer As String = "", Optional ByVal pcompliancedate As Date = Nothing,
                   Optional ByVal pexaminationofficer As String = "", Optional ByVal pdeliveryallowed As Integer = 2, Optional ByVal pscan As Integer = 2,
                   Optional ByVal preason As String = "", Optional ByVal ptask As task = Nothing, Optional ByVal pBOEStatus As String = "",
                   Optional ByVal pDeliveryOrderRequested As Boolean = False, Optional ByVal pDateDeliveryOrderRequested As Date = Nothing,
                   Optional ByVal pDOIssued As Boolean = False, Optional ByVal pDateDOIssued As Date = Nothing, Optional ByVal pLowRisk As Boolean = False,
                   Optional ByVal pEmployee As employee = Nothing, Optional ByVal pDateUpdated As Date = Nothing, Optional ByVal pUser As User = Nothing)
        _myitem = pmyitem
        _complianceofficer = pcomplianceofficer
        _compliancedate = pcompliancedate
        _examinationofficer = pexaminationofficer
        ' With no argument this is 2, the not-chosen value from the class summary, so a default
        ' instance has no delivery decision rather than a "no".
        _deliveryallowed = pdeliveryallowed
        ' Also defaults to 2, meaning neither scan nor exam has been chosen.
        _scan = pscan
        _reason = preason
        _task = ptask
        _BOEStatus = pBOEStatus
        _DeliveryOrderRequested = pDeliveryOrderRequested
        _DateDeliveryOrderRequested = pDateDeliveryOrderRequested
        _DOIssued = pDOIssued
        _DateDOIssued = pDateDOIssued
        _LowRisk = pLowRisk
        _Employee = pEmployee
        _DateUpdated = pDateUpdated
        _user = pUser
    End Sub

    ''' <summary>
    ''' Inserts the compliance record of myitem, which must be set. A missing employee or user is
    ''' sent as 0. Errors are shown and return False.
    ''' </summary>
    Function addcompliance() As Boolean
        Dim cmd As New MySqlCommand
        Try
            ' When connect() returns False nothing runs and control falls through to the final
            ' Return False without a message.
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addtrackingcompliance"
                    ' If myitem is Nothing, reading its norrarixid throws here; the Catch below
                    ' shows that error and the method returns False.
                    AddComplianceParameters(cmd)
                    .ExecuteNonQuery()
                    ' Returning from inside Try still runs the Finally block, so the connection is
                    ' closed before True reaches the caller.
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' The connection taken from _cn is closed after every call, success or failure, so
            ' each call leaves it closed.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returned False.
        Return False
    End Function

    ''' <summary>
    ''' Updates the compliance record of myitem with the same values addcompliance sends.
    ''' </summary>
    Function editcompliance() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Same parameter set as the insert; which record is updated depends on
                    ' pitemid, taken from myitem.
                    .CommandText = "edittrackingcompliance"
                    AddComplianceParameters(cmd)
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
    ''' Shared by addcompliance and editcompliance so both procedures always get identical names and
    ''' values; the names must match the stored procedure parameters exactly, since AddWithValue
    ''' binds by name.
    ''' </summary>
    Private Sub AddComplianceParameters(ByVal cmd As MySqlCommand)
        With cmd.Parameters
            .AddWithValue("pitemid", myitem.norrarixid)
            .AddWithValue("pcomplianceofficer", complianceofficer)
            .AddWithValue("pcompliancedate", compliancedate)
            .AddWithValue("pexaminationofficer", examinationofficer)
            .AddWithValue("pdeliveryallowed", deliveryallowed)
            .AddWithValue("pscan", scan)
            ' The property is called reason but the procedure parameter and column are
            ' nodeliveryreason.
            .AddWithValue("pnodeliveryreason", reason)
            .AddWithValue("pBOEStatus", BOEStatus)
            .AddWithValue("pDeliveryOrderRequested", DeliveryOrderRequested)
            .AddWithValue("pDateDeliveryOrderRequested", DateDeliveryOrderRequested)
            .AddWithValue("pDOIssued", DOIssued)
            .AddWithValue("pDateDOIssued", DateDOIssued)
            .AddWithValue("pLowRisk", LowRisk)
            .AddWithValue("pDateUpdated", DateUpdated)
            ' A missing employee is sent as 0; for example an employee whose employeeid is 7 sends
            ' 7, and Nothing sends 0.
            .AddWithValue("pEmployeeID", If(Employee Is Nothing, 0, Employee.employeeid))
            ' Same rule as the employee: no User gives 0, otherwise its userid.
            .AddWithValue("pUserID", If(User Is Nothing, 0, User.userid))
        End With
    End Sub

    ''' <summary>
    ''' Returns the compliance records of the house, an empty list when there are none, and Nothing
    ''' when the call fails.
    ''' </summary>
    Function selectcompliance(ByVal pitemid As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selecttrackingcompliance"
                    ' Selects by house, so one call may return several compliance rows.
                    .Parameters.AddWithValue("pitemid", pitemid)
                    Dim rdr As MySqlDataReader = .ExecuteReader
                    Dim _list As New ArrayList
                    While rdr.Read
                        ' Each row is mapped positionally onto the constructor, so the argument
                        ' order must follow the constructor's parameter list; the house is rebuilt
                        ' from the row's norrarixid, and Task, Employee and User are passed as
                        ' Nothing.
                        _list.Add(New trackingcompliance(New norrarix(rdr("norrarixid")), rdr("complianceofficer"), rdr("compliancedate"), rdr("examinationofficer"),
                                                         rdr("deliveryallowed"), rdr("scan"), IIf(rdr("nodeliveryreason") Is DBNull.Value, "", rdr("nodeliveryreason")), Nothing,
                                                         IIf(rdr("BOEStatus") Is DBNull.Value, "", rdr("BOEStatus")), rdr("DeliveryOrderRequested"), rdr("DateDeliveryOrderRequested"),
                                                         rdr("DOIssued"), rdr("DateDOIssued"), rdr("LowRisk"), Nothing, rdr("DateUpdated"), Nothing))
                    End While
                    ' Closed before the connection so the list is complete when returned; an empty
                    ' result gives an empty list, not Nothing.
                    rdr.Close()
                    Return _list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached after a caught exception or when connect() returned False, so callers must check
        ' for Nothing before using the list.
        Return Nothing
    End Function
End Class
