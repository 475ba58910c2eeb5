' Holds one client follow-up record (contact date, contact person, client, next contact date,
' employee, response, purpose, appointment time) and saves, updates, deletes and reads such
' records through MySQL stored procedures. Each data method builds its own MySqlCommand on _cn,
' runs it only when connect() returns True, and in its Finally block closes that connection and
' disposes the command. Writes and the delete take their values from this instance's properties;
' the readers use this instance only for a key (client, employee or follow-up id) and return new
' Clientfollowup objects built from the reader's columns. MySQL errors are shown in a message box
' and reported through the return value instead of being thrown.
Imports MySql.Data.MySqlClient

Public Class Clientfollowup
    Private _followId As Int32
    Private _ContactDate As DateTime
    Private _ContactPerson As clientcontactperson
    Private _Client As client
    Private _NextContactDate As Date
    Private _Employee As employee
    Private _response As String
    Private _purpose As String
    Private _appointTime As String

    Public Property FollowId As Int32
        Get
            Return _followId
        End Get
        Set
            _followId = Value
        End Set
    End Property

    Public Property ContactDate As DateTime
        Get
            Return _ContactDate
        End Get
        Set(value As DateTime)
            _ContactDate = value
        End Set

    End Property

    Public Property AppointTime As String
        Get
            Return _appointTime
        End Get
        Set(value As String)
            _appointTime = value
        End Set

    End Property

    ''' <summary>
    ''' Holds the whole clientcontactperson object, not an id; the save and edit methods send its
    ''' contactpersonid, so it must be set before calling them.
    ''' </summary>
    Public Property ContactPersonId As clientcontactperson
        Get
            Return _ContactPerson
        End Get
        Set(value As clientcontactperson)
            _ContactPerson = value
        End Set

    End Property

    Public Property Client As client
        Get
            Return _Client
        End Get
        Set(value As client)
            _Client = value
        End Set

    End Property
    Public Property NextContactDate As Date
        Get
            Return _NextContactDate
        End Get
        Set(value As Date)
            _NextContactDate = value
        End Set

    End Property
    Public Property Employee As employee
        Get
            Return _Employee
        End Get
        Set(value As employee)
            _Employee = value
        End Set

    End Property
    ''' <summary>
    ''' Stored and returned in upper case, so "called back" is kept as "CALLED BACK"; the value must
    ''' not be Nothing, because ToUpper is called on it.
    ''' </summary>
    Public Property Response As String
        Get
            Return _response.ToUpper
        End Get
        Set(value As String)
            _response = value.ToUpper
        End Set

    End Property
    ''' <summary>
    ''' Upper-cased the same way as Response, and it must also not be Nothing.
    ''' </summary>
    Public Property Purpose As String
        Get
            Return _purpose.ToUpper
        End Get
        Set(value As String)
            _purpose = value.ToUpper
        End Set

    End Property
    ''' <summary>
    ''' Omitted arguments fall back to language defaults: 0 for the id, the default Date value for
    ''' both dates, and Nothing for the objects and the appointment time. Response and Purpose
    ''' default to "" rather than Nothing because their setters call ToUpper.
    ''' </summary>
    Sub New(Optional ByVal pFollowUpId As Integer = Nothing,
            Optional ByVal pContactDate As Date = Nothing,
            Optional ByVal pContactPerson As clientcontactperson = Nothing,
            Optional ByVal pClient As client = Nothing,
            Optional ByVal pNextDate As Date = Nothing,
            Optional ByVal pEmployee As employee = Nothing,
                   Optional ByVal pResponse As String = "",
           Optional ByVal pAppointTime As String = Nothing,
           Optional ByVal pPurpose As String = "")

        FollowId = pFollowUpId
        ContactDate = pContactDate
        ContactPersonId = pContactPerson
        Client = pClient
        NextContactDate = pNextDate
        Employee = pEmployee
        Response = pResponse
        AppointTime = pAppointTime
        Purpose = pPurpose
    End Sub

    ''' <summary>
    ''' Inserts this record through addClientFollowUp and returns True once the procedure has run.
    ''' It returns False if connect() fails or MySQL raises an error. FollowId is not sent.
    ''' ContactPersonId, Client and Employee must be set: a Nothing there raises a
    ''' NullReferenceException, which is not caught here and reaches the caller after the Finally
    ''' block has run.
    ''' </summary>
    Public Function addFollowUp() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addClientFollowUp"
                    .Parameters.AddWithValue("pContactDate", ContactDate)
                    .Parameters.AddWithValue("pcontactpersonid", ContactPersonId.contactpersonid)
                    .Parameters.AddWithValue("pClientId", Client.clientid)
                    .Parameters.AddWithValue("pNextContactDate", NextContactDate)
                    .Parameters.AddWithValue("pEmployeeid", Employee.employeeid)
                    .Parameters.AddWithValue("pResponse", Response)
                    .Parameters.AddWithValue("pPurpose", Purpose)
                    .Parameters.AddWithValue("pAppointTime", AppointTime)
                    ' Returning from inside Try still runs Finally, so the connection is closed on
                    ' success as well.
                    .ExecuteNonQuery()
                    Return True
                End With

            End If
        Catch ex As MySqlException
            ' Error 1062 is MySQL's duplicate-entry error; both it and any other MySQL error end
            ' the same way, with the message shown and False returned.
            Select Case ex.Number
                Case 1062
                    MsgBox(ex.Message)
                    Return False
            End Select
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Updates the row identified by FollowId with this instance's values, and also sends the done
    ''' flag supplied by the caller. It has the same result and error handling as addFollowUp.
    ''' </summary>
    Public Function editFollowUp(ByVal done As Short) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editClientfollowup"
                    .Parameters.AddWithValue("pContactDate", ContactDate)
                    .Parameters.AddWithValue("pcontactpersonid", ContactPersonId.contactpersonid)
                    .Parameters.AddWithValue("pClientId", Client.clientid)
                    .Parameters.AddWithValue("pNextContactDate", NextContactDate)
                    .Parameters.AddWithValue("pEmployeeid", Employee.employeeid)
                    .Parameters.AddWithValue("pResponse", Response)
                    .Parameters.AddWithValue("pFollowupID", FollowId)
                    .Parameters.AddWithValue("pDone", done)
                    .Parameters.AddWithValue("pPurpose", Purpose)
                    .Parameters.AddWithValue("pAppointTime", AppointTime)
                    .ExecuteNonQuery()
                    Return True
                End With

            End If
        Catch ex As MySqlException
            Select Case ex.Number
                Case 1062
                    MsgBox(ex.Message)
                    Return False
            End Select
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Returns every follow-up row for Client.clientid, or an empty list if there are none. It
    ''' returns Nothing when connect() fails or MySQL errors. Other exceptions, such as a missing
    ''' column, are not caught here.
    ''' </summary>
    Public Function ClientFollowUps() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText =
                            "SelectClientFollowUps"
                    .Parameters.AddWithValue("pClientID", Client.clientid)
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim lst As New ArrayList
                    While dr.Read
                        ' Each item gets an empty client object, and no purpose or appointment
                        ' time, so its Purpose is "" and its AppointTime is Nothing.
                        Dim follow As New Clientfollowup(dr("followupid"), dr("contactDate"), New clientcontactperson(dr("Contactpersonid"), dr("ContactName"), dr("ContactNumber")), New client(), dr("NextContactDate"), New employee(dr("employeeid"), dr("employeename"), "", "", "", "", "", Nothing, Nothing, dr("employeeLastName")), dr("Response"))
                        lst.Add(follow)
                    End While
                    ' The reader is closed before returning; the connection itself is closed in
                    ' Finally.
                    dr.Close()
                    Return lst
                End With
            End If
        Catch ex As MySqlException
            Select Case ex.Number
                Case 1062
                    MsgBox(ex.Message)
                    Return Nothing
            End Select
            MsgBox(ex.Message)
            Return Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists the follow-ups returned by DueFollowUps for Employee.employeeid, which must be set.
    ''' Unlike ClientFollowUps, each item carries the client's id, name and number, the employee's
    ''' department name and status, the appointment time and the purpose. Any exception, not only a
    ''' MySQL one, is shown and turned into a Nothing result.
    ''' </summary>
    Public Function DueFollowUps() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText =
                            "DueFollowUps"
                    .Parameters.AddWithValue("pEmployeeID", Employee.employeeid)
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim lst As New ArrayList
                    While dr.Read
                        Dim follow As New Clientfollowup(dr("followupid"), dr("contactDate"), New clientcontactperson(dr("Contactpersonid"), dr("ContactName"), "", dr("ContactNumber")), New client(dr("Clientid"), dr("Clientname"), "", "", "", "", "", "", "", dr("Clientnumber")), dr("NextContactDate"), New employee(dr("employeeid"), dr("employeename"), "", "", "", "", "", New dept(, dr("deptname")), Nothing, "", dr("employeeLastName"), dr("employeeMiddleName"), "", "", "", dr("EmployeeStatus")), dr("Response"), dr("AppointmentTime"), dr("Purpose"))
                        lst.Add(follow)
                    End While
                    dr.Close()
                    Return lst
                End With
            End If
        Catch ex As MySqlException
            Select Case ex.Number
                Case 1062
                    MsgBox(ex.Message)
                    Return Nothing
            End Select
            MsgBox(ex.Message)
            Return Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Loads the follow-up whose id is FollowId and returns it as a new object; this instance is
    ''' not filled in. If several rows come back, the last one read wins. It returns Nothing when
    ''' there are no rows, when connect() fails, or on any exception.
    ''' </summary>
    Public Function SelectFollowUpByID() As Clientfollowup
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText =
                            "SelectFollowUpByID"
                    .Parameters.AddWithValue("pFollowupID", FollowId)
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim follow As Clientfollowup = Nothing
                    While dr.Read
                        ' The client is built from its id alone, so its other fields keep that
                        ' constructor's defaults.
                        follow = (New Clientfollowup(dr("followupid"), dr("contactDate"), New clientcontactperson(dr("Contactpersonid"), dr("ContactName"), "", dr("ContactNumber")), New client(dr("Clientid")), dr("NextContactDate"), New employee(dr("employeeid"), dr("employeename"), "", "", "", "", "", Nothing, Nothing, dr("employeeLastName")), dr("Response"), dr("AppointmentTime"), dr("Purpose")))

                    End While
                    dr.Close()
                    Return follow
                End With
            End If
        Catch ex As MySqlException
            Select Case ex.Number
                Case 1062
                    MsgBox(ex.Message)
                    Return Nothing
            End Select
            MsgBox(ex.Message)
            Return Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the contact date and next contact date for Client.clientid as a list. Index 0 holds
    ''' the contact date and index 1 the next contact date, both cut to midnight by .Date, so a
    ''' contact at 14:30 is stored as that day at 00:00. The list is empty when no row matches, and
    ''' Nothing when connect() fails or MySQL errors.
    ''' </summary>
    Public Function ClientFollowUpLastDate() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText =
                            "SelectClientFollowUpLastDate"
                    .Parameters.AddWithValue("pClientID", Client.clientid)
                    Dim dr As MySqlDataReader
                    ' SingleRow reads at most one row, so the loop adds either nothing or exactly
                    ' two dates.
                    dr = .ExecuteReader(CommandBehavior.SingleRow)
                    Dim lst As New ArrayList
                    Dim date1 As Date
                    Dim Date2 As Date
                    While dr.Read
                        ' CDate throws on a NULL column; that exception is not a MySqlException
                        ' and is not caught here.
                        date1 = CDate(dr("ContactDate")).Date
                        Date2 = CDate(dr("NextContactDate")).Date
                        lst.Add(date1)
                        lst.Add(Date2)
                    End While
                    dr.Close()
                    Return lst
                End With
            End If
        Catch ex As MySqlException
            Select Case ex.Number
                Case 1062
                    MsgBox(ex.Message)
                    Return Nothing
            End Select
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Deletes the follow-up identified by FollowId through deleteClientFollowUp, whatever the
    ''' method's name suggests. It returns 1 on success. Every failure path ends with Return
    ''' Nothing, which for an Integer is 0, so callers can test for 1.
    ''' </summary>
    Function deleteemployee() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText =
                            "deleteClientFollowUp"
                    .Parameters.AddWithValue("pFollowId", FollowId)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As MySqlException
            ' 1451 is MySQL's foreign-key error for a row that other rows still reference; it gets
            ' its own message instead of the raw server text.
            If ex.Number = 1451 Then
                MsgBox("Cannot Delete", MsgBoxStyle.Critical, "Cannot delete")
            Else
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "FollowUp Delete")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "FollowUp Delete")
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached when connect() fails or after a MySQL error; the result is 0.
        Return Nothing

    End Function


End Class
