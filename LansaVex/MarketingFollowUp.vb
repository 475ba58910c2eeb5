' Stores one marketing follow-up (remarks, date, client and user) and moves it to and from MySQL
' through stored procedures. InsertFollowUp runs on the shared connection _cn opened by connect(),
' using the instance command _cm. UpdateFollowUp opens its own connection. GetAllFollowUps reads
' every row into new instances whose Client and User carry only the few columns the query returns.
' Client and User must be set before an insert or update, because their ids are read for the
' parameters.
Imports MySql.Data.MySqlClient

Public Class MarketingFollowUp
    Private _followUpId As Integer
    Private _remarks As String
    Private _clientId As Integer
    Private _userId As Integer
    ''' <summary>
    ''' InsertFollowUp reuses this command and disposes it in its Finally block after each call.
    ''' </summary>
    Dim _cm As New MySqlCommand
    Property FollowUpId As Integer
        Get
            Return _followUpId
        End Get
        Set(value As Integer)
            _followUpId = value
        End Set
    End Property

    Property Remarks As String
        Get
            Return _remarks
        End Get
        Set(value As String)
            _remarks = value
        End Set
    End Property
    Public Property Client As client
    Public Property FollowUpDate As Date
    Public Property User As User

    ''' <summary>
    ''' Every argument is optional, so New MarketingFollowUp() gives id 0, empty remarks, no Client
    ''' or User, and Date's default value. GetAllFollowUps starts from this state and fills the
    ''' fields one by one.
    ''' </summary>
    Public Sub New(Optional followUpId As Integer = 0, Optional remarks As String = "", Optional clientId As client = Nothing, Optional puser As User = Nothing, Optional pDate As Date = Nothing)
        _followUpId = followUpId
        _remarks = remarks
        Me.Client = clientId
        Me.User = puser
        Me.FollowUpDate = pDate
    End Sub

    ''' <summary>
    ''' Returns True once the procedure has run. Any failure, including a missing Client or User,
    ''' shows the message and returns False. When connect() fails, the function ends without a
    ''' Return and so yields False.
    ''' </summary>
    Public Function InsertFollowUp() As Boolean
        Try
            If connect() Then
                With _cm
                    .CommandText = "InsertFollowUp"
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Clearing keeps parameters from an earlier use of the shared _cm out of this
                    ' call.
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pFollowUpId", Me.FollowUpId)
                    .Parameters.AddWithValue("premarks", Me.Remarks)
                    .Parameters.AddWithValue("pclientId", Me.Client.clientid)
                    .Parameters.AddWithValue("puserId", Me.User.userid)
                    .Parameters.AddWithValue("pDate", Me.FollowUpDate)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' This method has no Try, so a connection or procedure error, or a Nothing Client or User,
    ''' reaches the caller. FollowUpDate is not passed here.
    ''' </summary>
    Public Sub UpdateFollowUp()
        Using conn As New MySqlConnection("Your-Connection-String")
            conn.Open()
            Using cmd As New MySqlCommand("UpdateFollowUp", conn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.Parameters.AddWithValue("@followUpId", _followUpId)
                cmd.Parameters.AddWithValue("@remarks", _remarks)
                cmd.Parameters.AddWithValue("@clientId", Me.Client.clientid)
                cmd.Parameters.AddWithValue("@userId", Me.User.userid)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Returns an empty list when connect() fails. An exception is swallowed, so the list then
    ''' holds only the rows read before it.
    ''' </summary>
    Public Function GetAllFollowUps() As ArrayList
        Dim rd As MySqlDataReader = Nothing
        Dim cm As New MySqlCommand
        Dim ar As New ArrayList
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectAllFollowUps"
                    rd = .ExecuteReader
                    Do While rd.Read
                        Dim followUp As New MarketingFollowUp
                        ' Each row becomes a fresh instance. Client gets only id, name and phone,
                        ' and User only id and username, with fixed values for the remaining
                        ' constructor arguments.
                        followUp.FollowUpId = Convert.ToInt32(rd("FollowUpId"))
                        followUp.Remarks = rd("Remarks").ToString()
                        ' Ensure Client is an object of type Client
                        followUp.Client = New client(Convert.ToInt32(rd("ClientId")), CStr(rd("Clientname")), "", "", "", "", CStr(rd("ClientPhone")), "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)
                        ' Ensure User is an object of type User
                        followUp.User = New User(Convert.ToInt32(rd("UserId")), CStr(rd("Username")), "", "", "", Nothing, "",
                                                 True, True, True, True, True, True,
                                                 False, False, False, False, False, False, False, False, False,
                                                 False, False, False, False, False, False, False, False, False,
                                                 True, True, False, True, True,
                                                 False, False, False, False, False, False,
                                                 False, False, False, False, False, False)
                        ar.Add(followUp)
                    Loop
                    rd.Close()
                    .Connection.Close()
                End With
            End If
        Catch ex As Exception

        Finally
            ' Closes the reader and the connection on the error path too, because the Close calls
            ' inside the loop are skipped when a read throws.
            If rd IsNot Nothing AndAlso Not rd.IsClosed Then rd.Close()
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
        End Try
        Return ar
    End Function

End Class
