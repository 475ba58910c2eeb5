' Holds one reminder's data and moves it to and from a MySQL database through stored procedures
' and inline SQL. Every database method checks connect() first, binds the object's own properties
' or a passed user id onto a command, and closes the connection and disposes the command in a
' Finally block. Reads rebuild reminder objects through the optional-argument constructor, mapping
' a null details value to an empty string and a null stamp to 01/01/0001. Failures come back as
' Nothing, False or 0 rather than as exceptions; only addreminder and deletereminder show a
' message box.
Imports System.Data
Imports System.Globalization
Imports MySql.Data.MySqlClient

''' <summary>
''' Marking the class serializable means every field is serialized with it, including the referenced
''' User, so that type must be serializable too.
''' </summary>
<Serializable()>
Public Class reminder

    Private _reminderid As Integer
    Private _reminderDetails As String
    Private _reminderStatus As String
    Private _reminderDate As Date
    ''' <summary>
    ''' The constructor always overwrites this initializer, and Nothing for a DateTime is
    ''' DateTime.MinValue anyway.
    ''' </summary>
    Private _reminderStamp As DateTime = Nothing
    Private _user As User
    Private _seen As Boolean

    Public Property reminderDate() As Date
        Get
            Return _reminderDate
        End Get
        Set(ByVal value As Date)
            _reminderDate = value
        End Set
    End Property

    Public Property reminderid() As Integer
        Get
            Return _reminderid
        End Get
        Set(ByVal value As Integer)
            _reminderid = value
        End Set
    End Property

    Public Property reminderDetails() As String
        Get
            Return _reminderDetails
        End Get
        Set(ByVal value As String)
            _reminderDetails = value
        End Set
    End Property
    Public Property reminderStatus() As String
        Get
            Return _reminderStatus
        End Get
        Set(ByVal value As String)
            _reminderStatus = value
        End Set
    End Property

    Public Property reminderStamp() As DateTime
        Get
            Return _reminderStamp
        End Get
        Set(ByVal value As DateTime)
            _reminderStamp = value
        End Set
    End Property

    Public Property myUser() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property

    Public Property seen as boolean
        get 
        Return _seen
        End Get
        Set(ByVal value as boolean)
            _seen = value
        End Set
    End Property


    ''' <summary>
    ''' Every argument is optional, so New reminder() gives id 0, empty details and status, both
    ''' dates at 01/01/0001 midnight, no user and seen False. The read methods pass five or seven
    ''' arguments positionally, so the parameter order matters.
    ''' </summary>
    Sub New(Optional ByVal preminderid As Integer = 0, Optional ByVal preminderDetails As String = "", Optional ByVal preminderStatus As String = "", Optional ByVal preminderDate As Date = #12:00:00 AM#, Optional ByVal preminderStamp As Date = #12:00:00 AM#, Optional ByVal puser As User = Nothing, Optional ByVal pseen as boolean = false)
        _reminderDetails = preminderDetails
        _reminderid = preminderid
        _reminderStatus = preminderStatus
        _reminderDate = preminderDate
        _reminderStamp = preminderStamp
        _user = puser
        _seen = pseen
    End Sub

    ''' <summary>
    ''' Needs reminderDetails, reminderDate and myUser set beforehand. If myUser is Nothing, reading
    ''' userid throws, which lands in the Catch, shows a message and returns Nothing.
    ''' </summary>
    Public Function addreminder() As reminder
        Dim myCommand As New MySqlCommand
        Dim titleCase As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With myCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addreminder"
                    .Parameters.AddWithValue("preminderDetails", reminderDetails)
                    .Parameters.AddWithValue("preminderDate", reminderDate)
                    .Parameters.AddWithValue("puserid", myUser.userid)
                    ' The procedure is expected to return the stored row, which is how the
                    ' generated reminderid and status get back to the caller.
                    Dim myReader As MySqlDataReader = .ExecuteReader
                    Dim myreminder As New reminder
                    ' Only the last row read survives. With no rows, the blank reminder from the
                    ' line above is returned with id 0. The result carries no user and seen False,
                    ' because only five constructor arguments are passed.
                    While myReader.Read
                        ' IIf evaluates both branches, but each branch here is only a plain read
                        ' or a constant. For example, a null stamp becomes CDate("01/01/0001"),
                        ' which is the same as the constructor default.
                        myreminder = New reminder(myReader.Item("reminderid"), IIf(myReader.Item("reminderDetails") Is System.DBNull.Value, "", myReader.Item("reminderDetails")), myReader.Item("reminderStatus"), myReader.Item("reminderDate"), IIf(myReader.Item("reminderStamp") Is System.DBNull.Value, CDate("01/01/0001"), myReader.Item("reminderStamp")))
                    End While
                    myReader.Close()
                    Return (myreminder)
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Adding Reminder")
            Return (Nothing)
        Finally
            ' Finally runs even after the Return inside Try, so the connection is always closed
            ' and the command disposed, whichever path was taken.
            myCommand.Parameters.Clear()
            If myCommand.Connection IsNot Nothing Then
                myCommand.Connection.Close()
            End If
            myCommand.Dispose()
        End Try
        ' Reached only when connect() returns False.
        Return (Nothing)
    End Function

    ''' <summary>
    ''' Sends only id, date and details; changes to status, stamp, user or seen are not written by
    ''' this call. When connect() is False the function ends without a Return and yields the default
    ''' False.
    ''' </summary>
    Public Function editreminder() As Boolean
        Dim mySqlComm As New MySqlCommand
        Try
            If connect() = True Then
                With mySqlComm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editreminder"
                    .Parameters.AddWithValue("preminderid", reminderid)
                    .Parameters.AddWithValue("preminderDate", reminderDate)
                    .Parameters.AddWithValue("preminderDetails", reminderDetails)
                    .ExecuteNonQuery()
                    ' Closing again in Finally covers the exception path; closing an already
                    ' closed connection does nothing.
                    .Connection.Close()
                    Return (True)
                End With
            End If
        Catch SqlError As Exception
            Return (False)
        Finally
            If mySqlComm.Connection IsNot Nothing Then mySqlComm.Connection.Close()
            mySqlComm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Uses none of the instance's fields, so it can be called on any reminder object. Reminders
    ''' dated after today stay unseen, so a reminder for tomorrow still counts as not seen until
    ''' that day.
    ''' </summary>
    Function reminderSeen(ByVal userid As Integer) As Boolean

        Dim mySqlComm As New MySqlCommand
        Try
            If connect() Then
                With mySqlComm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "update reminders_employees set seen = 1 where employeeid = @employeeid AND reminderid in (select reminderid from reminders where reminderdate <= CURRENT_DATE())"
                    .Parameters.AddWithValue("@employeeid", userid)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return (True)
                End With
            End If
        Catch SqlError As Exception
            Return (False)
        Finally
            If mySqlComm.Connection IsNot Nothing Then mySqlComm.Connection.Close()
            mySqlComm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Deletes by this instance's reminderid together with the given employee id. It returns 1 on
    ''' success and 0 otherwise, because Return(False) in an Integer function converts to 0.
    ''' </summary>
    Function deletereminder(ByVal userid As Integer) As Integer
        Dim mySqlComm As New MySqlCommand
        Try
            If connect() = True Then
                With mySqlComm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletereminder"
                    .Parameters.AddWithValue("preminderid", reminderid)
                    .Parameters.AddWithValue("pemployeeid", userid)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return (1)
                End With
            End If
        Catch Sqlexcept As MySqlException
            ' MySQL error 1451 is the foreign-key violation on delete, shown as "Reminder in use".
            ' Any other MySqlException number falls through silently to the final Return, giving
            ' 0.
            Select Case Sqlexcept.Number
                Case 1451
                    MsgBox("Reminder in use", MsgBoxStyle.Critical, "Cannot delete")
            End Select
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return (False)
        Finally
            If mySqlComm.Connection IsNot Nothing Then mySqlComm.Connection.Close()
            mySqlComm.Dispose()
        End Try
        Return (False)
    End Function


    ''' <summary>
    ''' The argument is bound to the procedure parameter preminderStatusid, whatever the argument's
    ''' name says. Only the execute call is awaited; the rows are then read synchronously. Returns
    ''' Nothing on error or when connect() fails, and an empty list when no rows match.
    ''' </summary>
    Public Async Function selectreminder(ByVal preminderid As Integer) As Task(Of ArrayList)
        Dim myCommand As New MySqlCommand
        Dim myReader As MySqlDataReader
        Try
            If connect() Then
                With myCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectreminder"
                    .Parameters.AddWithValue("preminderStatusid", preminderid)
                    myReader = Await .ExecuteReaderAsync
                    Dim myArray As New ArrayList
                    Dim reminder As reminder
                    While myReader.Read
                        ' Built with five arguments, so these reminders have no user and seen
                        ' False.
                        reminder = New reminder(myReader.Item("reminderid"), IIf(myReader.Item("reminderDetails") Is System.DBNull.Value, "", myReader.Item("reminderDetails")), myReader.Item("reminderStatus"), myReader.Item("reminderDate"), IIf(myReader.Item("reminderStamp") Is System.DBNull.Value, CDate("01/01/0001"), myReader.Item("reminderStamp")))
                        myArray.Add(reminder)
                    End While
                    myReader.Close()
                    .Connection.Close()
                    Return (myArray)
                End With
            End If
        Catch ex As Exception
            Return (Nothing)
        Finally
            If myCommand.Connection IsNot Nothing Then myCommand.Connection.Close()
            myCommand.Dispose()
        End Try
        Return (Nothing)
    End Function


    ''' <summary>
    ''' Despite its name, the argument is passed as puserid. Each row also builds a User from
    ''' senderid and sendername and sets seen from the seen column, so the procedure's result must
    ''' include those columns.
    ''' </summary>
    Public Async Function selectUserreminder(ByVal preminderid As Integer) As Task(Of ArrayList)
        Dim myCommand As New MySqlCommand
        Dim myReader As MySqlDataReader
        Try
            If connect() Then
                With myCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectuserreminder"
                    .Parameters.AddWithValue("puserid", preminderid)
                    myReader = Await .ExecuteReaderAsync
                    Dim myArray As New ArrayList
                    Dim reminder As reminder
                    While myReader.Read
                        reminder = New reminder(myReader.Item("reminderid"), IIf(myReader.Item("reminderDetails") Is System.DBNull.Value, "", myReader.Item("reminderDetails")), myReader.Item("reminderStatus"), myReader.Item("reminderDate"), IIf(myReader.Item("reminderStamp") Is System.DBNull.Value, CDate("01/01/0001"), myReader.Item("reminderStamp")), New User(myReader.Item("senderid"), myReader.Item("sendername")), myReader.item("seen"))
                        myArray.Add(reminder)
                    End While
                    myReader.Close()
                    .Connection.Close()
                    Return (myArray)
                End With
            End If
        Catch ex As Exception
            Return (Nothing)
        Finally
            If myCommand.Connection IsNot Nothing Then myCommand.Connection.Close()
            myCommand.Dispose()
        End Try
        Return (Nothing)
    End Function


    ''' <summary>
    ''' Counts the reminders linked to this employee through reminders_employees, seen or not.
    ''' Integer cannot hold Nothing, so an error or a failed connect() returns 0, the same as having
    ''' no reminders.
    ''' </summary>
    Public Async Function selectUserreminderCount(ByVal uid as integer) As Task(Of Integer)
        Dim myCommand As New MySqlCommand
        Dim myReader As MySqlDataReader
        Dim num as integer 
        Try
            If connect() Then
                With myCommand
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select count(rem.reminderid) number from reminders rem, reminders_employees us where rem.reminderid = us.reminderid and employeeid = @employeeid"
                    .Parameters.AddWithValue("@employeeid", uid)
                    myReader = Await .ExecuteReaderAsync
                    ' The query is an aggregate with no GROUP BY, so it yields one row and the
                    ' loop runs once.
                    while myReader.Read
                        num = myReader.Item("number")
                    End While
                    myReader.Close()
                    ' Unlike the list methods, this path does not close the connection before
                    ' returning; the Finally block does it.
                    Return (num)
                End With
            End If
        Catch ex As Exception
            Return (Nothing)
        Finally
            If myCommand.Connection IsNot Nothing Then
                myCommand.Connection.Close()
            End If
            myCommand.Dispose()
        End Try
        Return (Nothing)
    End Function

    ''' <summary>
    ''' Same shape as selectUserreminderCount, but the count comes from the notseen column of the
    ''' selectNoOfRemindersNotSeen procedure. Failure again returns 0, which cannot be told apart
    ''' from zero unseen reminders.
    ''' </summary>
    Public Async Function selectNotSeenCount(ByVal uid as integer) As Task(Of Integer)
        Dim myCommand As New MySqlCommand
        Dim myReader As MySqlDataReader
        Dim num as integer 
        Try
            If connect() Then
                With myCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectNoOfRemindersNotSeen"
                    .Parameters.AddWithValue("pUserID", uid)
                    myReader = Await .ExecuteReaderAsync
                    while myReader.Read
                        ' If the procedure returns several rows, only the last row's value is
                        ' kept.
                        num = myReader.Item("notseen")
                    End While
                    myReader.Close()
                    Return (num)
                End With
            End If
        Catch ex As Exception
            Return (Nothing)
        Finally
            If myCommand.Connection IsNot Nothing Then
                myCommand.Connection.Close()
            End If
            myCommand.Dispose()
        End Try
        Return (Nothing)
    End Function

End Class
