' Holds one leave-entitlement rule (a start and end duration range, a position classification, a
' day count and a leave type) and reads and writes such rules in MySQL. Each data method calls
' connect(), builds a fresh MySqlCommand on _cn, and runs either a stored procedure or a single
' delete statement. In its Finally block each method closes the connection and disposes the
' command. The add, edit and select-by-position calls read
' PositionClassification.positionclassificationid, so that property must be set before calling
' them. Errors are shown in a message box and become a False, 0 or Nothing result instead of being
' thrown.
Imports System.Globalization
Imports MySql.Data.MySqlClient

<Serializable()>
Public Class employeeleaveentitlement

    Private _EmployeeLeaveEntitlementID As Integer
    Private _StartDuration As Decimal
    Private _EndDuration As Decimal

    Private _PositionClassification As positionclassification
    Private _NoOfDays As Integer
    Private _LeaveType As String

    Private titlecase As TextInfo = New CultureInfo("en-US", False).TextInfo

    Public Property NoOfDays As Integer
        Get
            Return _NoOfDays
        End Get
        Set(value As Integer)
            _NoOfDays = value
        End Set
    End Property

    Public Property EmployeeLeaveEntitlementID() As Integer
        Get
            Return _EmployeeLeaveEntitlementID
        End Get
        Set(ByVal value As Integer)
            _EmployeeLeaveEntitlementID = value
        End Set
    End Property

    Property EndDuration() As Decimal
        Get
            Return _EndDuration
        End Get
        Set(ByVal value As Decimal)
            _EndDuration = value
        End Set
    End Property

    ''' <summary>
    ''' Rounds EndDuration to a whole number with CInt, which uses banker's rounding: 3.5 gives 4,
    ''' 2.5 gives 2 and 2.4 gives 2.
    ''' </summary>
    ReadOnly Property taxCombo As Integer
        Get
            Return CInt(_EndDuration)
        End Get
    End Property

    Property PositionClassification As positionclassification
        Get
            Return _PositionClassification
        End Get
        Set(ByVal value As positionclassification)
            _PositionClassification = value
        End Set
    End Property

    Property StartDuration() As Decimal
        Get
            Return _StartDuration
        End Get
        Set(ByVal value As Decimal)
            _StartDuration = value
        End Set
    End Property
    Public Property LeaveType As String
        Get
            Return _LeaveType
        End Get
        Set(value As String)
            _LeaveType = value
        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional, so New employeeleaveentitlement() gives ID 0, zero durations and
    ''' days, an empty leave type and no classification; the select methods also use this
    ''' constructor to build one object per row.
    ''' </summary>
    Public Sub New(Optional ByVal pEmployeeLeaveEntitlementID As Integer = 0, Optional ByVal pEndDuration As Decimal = 0, Optional ByVal pPositionClassification As positionclassification = Nothing,
                    Optional ByVal pStartDuration As Decimal = 0, Optional ByVal pNoOfDays As Integer = 0, Optional ByVal pLeaveType As String = "")
        EmployeeLeaveEntitlementID = pEmployeeLeaveEntitlementID
        EndDuration = pEndDuration
        PositionClassification = pPositionClassification
        StartDuration = pStartDuration
        NoOfDays = pNoOfDays
        LeaveType = pLeaveType
    End Sub

    ''' <summary>
    ''' Inserts the rule through the addemployeeleaveentitlement procedure without passing
    ''' EmployeeLeaveEntitlementID. Returns True once the procedure runs, False on an exception, and
    ''' False when connect() returns False.
    ''' </summary>
    Public Function addemployeeleaveentitlement() As Boolean
        Dim _cm As MySqlCommand = New MySqlCommand

        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addemployeeleaveentitlement"

                    .Parameters.AddWithValue("pStartDuration", StartDuration)
                    .Parameters.AddWithValue("pEndDuration", EndDuration)
                    ' When PositionClassification is Nothing, as it is after the default
                    ' constructor, this line throws a NullReferenceException, which the Catch
                    ' below turns into a False result.
                    .Parameters.AddWithValue("pPositionClassificationID", PositionClassification.positionclassificationid)
                    .Parameters.AddWithValue("pNoOfDays", NoOfDays)
                    .Parameters.AddWithValue("pLeaveType", LeaveType)
                    .ExecuteNonQuery()
                End With

                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Connection is assigned only after connect() succeeds, so this check skips the close
            ' when that call failed; otherwise the close runs on success and on error alike.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Lists the rules for the current PositionClassification, giving each row its own new
    ''' positionclassification built from the row's ID and name. Returns an empty list when no rows
    ''' match, and Nothing when connect() fails or the query throws.
    ''' </summary>
    Public Function selectemployeeleaveentitlementByPositionID() As ArrayList
        Dim _cm As MySqlCommand = New MySqlCommand
        Dim _dr As MySqlDataReader

        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectemployeeleaveentitlement"
                    .Parameters.AddWithValue("pPositionClassificationID", PositionClassification.positionclassificationid)
                    _dr = .ExecuteReader
                    Dim l As New ArrayList
                    While _dr.Read
                        ' Column values come back as Object and are converted implicitly to the
                        ' constructor's parameter types; LeaveType is not read here and is set to
                        ' an empty string.
                        Dim q As New employeeleaveentitlement(_dr("EmployeeLeaveEntitlementID"), _dr("EndDuration"), New positionclassification(_dr("PositionClassificationID"), _dr("PositionClassificationName")),
                                                        _dr("StartDuration"),
                                                        _dr("NoOfDays"), "")

                        l.Add(q)
                    End While
                    ' The reader is closed before Return, and the Finally block still runs
                    ' afterwards to close the connection and dispose the command.
                    _dr.Close()
                    Return l
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Uses the same row mapping as the by-position query, but covers all rules, takes no
    ''' parameters and fills LeaveType from the row.
    ''' </summary>
    Public Function selectemployeeleaveentitlements() As ArrayList
        Dim _cm As MySqlCommand = New MySqlCommand
        Dim _dr As MySqlDataReader

        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectemployeeleaveentitlements"

                    _dr = .ExecuteReader
                    Dim l As New ArrayList
                    While _dr.Read
                        Dim q As New employeeleaveentitlement(_dr("EmployeeLeaveEntitlementID"), _dr("EndDuration"), New positionclassification(_dr("PositionClassificationID"), _dr("PositionClassificationName")),
                                                        _dr("StartDuration"),
                                                        _dr("NoOfDays"), _dr("LeaveType"))

                        l.Add(q)
                    End While
                    _dr.Close()
                    Return l
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Updates the row matching EmployeeLeaveEntitlementID with every current field. Returns 1 once
    ''' the procedure runs and 0 on an exception. When connect() fails no Return is reached, so the
    ''' function yields Integer's default of 0 and the caller sees the same value as for an error.
    ''' </summary>
    Public Function editemployeeleaveentitlement() As Integer
        Dim _cm As MySqlCommand = New MySqlCommand

        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editemployeeleaveentitlement"
                    .Parameters.AddWithValue("pEmployeeLeaveEntitlementID", EmployeeLeaveEntitlementID)
                    .Parameters.AddWithValue("pEndDuration", EndDuration)
                    .Parameters.AddWithValue("pPositionClassificationID", PositionClassification.positionclassificationid)
                    .Parameters.AddWithValue("pStartDuration", StartDuration)
                    .Parameters.AddWithValue("pNoOfDays", NoOfDays)
                    .Parameters.AddWithValue("pLeaveType", LeaveType)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Deletes by ID with a parameterised text statement instead of a stored procedure. Returns 1
    ''' whenever ExecuteNonQuery completes, because its affected-row count is not checked, and 0 on
    ''' an error or a failed connection.
    ''' </summary>
    Public Function deleteemployeeleaveentitlement() As Integer
        Dim _cm As MySqlCommand = New MySqlCommand

        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "Delete from employeeleaveentitlement where EmployeeLeaveEntitlementID = @pEmployeeLeaveEntitlementID"
                    .Parameters.AddWithValue("@pEmployeeLeaveEntitlementID", EmployeeLeaveEntitlementID)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Function

End Class
