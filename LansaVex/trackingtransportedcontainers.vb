' Stores and loads container transport rows for a shipment through MySQL stored procedures. Each
' method binds properties as named parameters on a command that uses the shared _cn connection,
' runs it only when connect() returns True, and closes the connection in Finally. Loading builds
' new instances through the constructor, filling DateUpdated from the TransportStamp column and
' leaving DateJobDone at Date.MinValue and User at Nothing. Add and edit both take the user id as
' an argument and never read User, but every write reads Norrarix.norrarixid, so Norrarix must be
' set.
Imports MySql.Data.MySqlClient
Imports System.Globalization

''' <summary>
''' Container transport record for a shipment, keyed by its norrarix id. Unlike
''' trackingNewBLsReceived, status and remarks are stored as given, with no upper-casing.
''' </summary>
<Serializable()>
Public Class trackingtransportedcontainers
    Private _norrarix As norrarix
    Private _TransportStatus As String
    Private _TransportRemarks As String
    ''' <summary>
    ''' The constructor defaults JobDone to True, so New trackingtransportedcontainers(n, "Moving")
    ''' is marked done unless False is passed or set later.
    ''' </summary>
    Private _JobDone As Boolean
    ''' <summary>
    ''' An omitted date is Date.MinValue (1 January 0001), and add and edit send that value as is.
    ''' </summary>
    Private _DateJobDone As Date
    Private _dateUpdated As Date
    Private _user As User

    Public Property Norrarix As norrarix
        Get
            Return _norrarix
        End Get
        Set(ByVal Value As norrarix)
            _norrarix = Value
        End Set
    End Property

    Public Property TransportStatus As String
        Get
            Return _TransportStatus
        End Get
        Set(ByVal Value As String)
            _TransportStatus = Value
        End Set
    End Property

    Public Property TransportRemarks As String
        Get
            Return _TransportRemarks
        End Get
        Set(ByVal Value As String)
            _TransportRemarks = Value
        End Set
    End Property

    Public Property DateJobDone As Date
        Get
            Return _DateJobDone
        End Get
        Set(ByVal Value As Date)
            _DateJobDone = Value
        End Set
    End Property

    Public Property JobDone As Boolean
        Get
            Return _JobDone
        End Get
        Set(ByVal Value As Boolean)
            _JobDone = Value
        End Set
    End Property

    Public Property DateUpdated As Date
        Get
            Return _dateUpdated
        End Get
        Set(ByVal Value As Date)
            _dateUpdated = Value
        End Set
    End Property

    Public Property User As User
        Get
            Return _user
        End Get
        Set(ByVal Value As User)
            _user = Value
        End Set
    End Property

    ''' <summary>
    ''' Arguments are assigned through plain properties, so their order here has no effect, and
    ''' strings are kept as given, including Nothing.
    ''' </summary>
    Sub New(Optional pNorrarix As norrarix = Nothing, Optional pTransportStatus As String = "",
    Optional pTransportRemarks As String = "", Optional pDateJobDone As Date = Nothing,
    Optional pJobDone As Boolean = True, Optional pDateUpdated As Date = Nothing, Optional pUser As User = Nothing)
        Me.TransportRemarks = pTransportRemarks
        Me.TransportStatus = pTransportStatus
        Me.Norrarix = pNorrarix
        Me.DateJobDone = pDateJobDone
        Me.JobDone = pJobDone
        Me.DateUpdated = pDateUpdated
        Me.User = pUser
    End Sub

    ''' <summary>
    ''' Norrarix must be set, because its id is read. The user id comes from usID. On error a
    ''' message is shown and False returned. If connect() fails, the function returns its default,
    ''' False.
    ''' </summary>
    Function addtrackingtransportedcontainers(ByVal usID As Integer) As Boolean
        Dim cm As New MySqlCommand
        Dim tx As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cn As MySqlConnection
        Try
            If connect() Then
                With cm
                    ' The Finally block closes _cn through cm.Connection even after Return True,
                    ' so every call leaves the shared connection closed.
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addtrackingtransportedcontainers"

                    .Parameters.AddWithValue("pTransportStatus", Me.TransportStatus)
                    .Parameters.AddWithValue("pTransportRemarks", Me.TransportRemarks)
                    .Parameters.AddWithValue("pNorrarixid", Me.Norrarix.norrarixid)
                    .Parameters.AddWithValue("puserID", usID)
                    ' DateJobDone and DateUpdated are sent exactly as held; for an instance built
                    ' without them, both are Date.MinValue.
                    .Parameters.AddWithValue("pDateJobDone", Me.DateJobDone)
                    .Parameters.AddWithValue("pJobDone", Me.JobDone)
                    .Parameters.AddWithValue("pDateUpdated", Me.DateUpdated)
                    .ExecuteNonQuery()
                    Return True
                End With

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Returns the records for one norrarix id, or an empty list when there are none. It returns
    ''' Nothing when the connection fails or any exception is raised, and shows no message.
    ''' </summary>
    Function selecttrackingtransportedcontainers(ByVal pNorrarixid As Integer) As ArrayList
        Dim cn As MySqlConnection
        Dim cm As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' This procedure name differs in case from the other methods' names, and MySQL
                    ' matches routine names without regard to case.
                    .CommandText = "SelectTrackingtransportedcontainers"
                    .Parameters.AddWithValue("pNorrarixid", pNorrarixid)

                    dr = .ExecuteReader
                    Dim arr As New ArrayList
                    Do While dr.Read = True
                        ' dr!Name is shorthand for dr.Item("Name"). Nothing is passed for
                        ' DateJobDone, so it becomes Date.MinValue, and TransportStamp fills
                        ' DateUpdated.
                        Dim xTrack As New trackingtransportedcontainers(New norrarix(dr!Norrarixid), dr!TransportStatus, dr!TransportRemarks, Nothing, dr!JobDone, dr!TransportStamp)
                        arr.Add(xTrack)
                    Loop
                    ' The reader is closed before the connection, and the second close in Finally
                    ' has no effect on a closed connection.
                    dr.Close()
                    .Connection.Close()
                    Return arr
                End With
            End If
        Catch ex As Exception
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Sends the same parameters as add, matched by norrarix id, but errors return False without a
    ''' message, and a failed connect() also yields the default False. A record loaded by the select
    ''' holds Date.MinValue in DateJobDone, and that is what gets written unless it is set first.
    ''' </summary>
    Function edittrackingtransportedcontainers(ByVal usID As Integer) As Boolean
        Dim cn As MySqlConnection
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "edittrackingtransportedcontainers"

                    .Parameters.AddWithValue("pTransportStatus", Me.TransportStatus)
                    .Parameters.AddWithValue("pTransportRemarks", Me.TransportRemarks)
                    .Parameters.AddWithValue("pNorrarixid", Me.Norrarix.norrarixid)
                    .Parameters.AddWithValue("puserID", usID)
                    .Parameters.AddWithValue("pDateJobDone", Me.DateJobDone)
                    .Parameters.AddWithValue("pJobDone", Me.JobDone)
                    .Parameters.AddWithValue("pDateUpdated", Me.DateUpdated)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return True
                End With

            End If

        Catch ex As Exception
            Return False
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Returns 1 after the delete runs, and 0 on any failure or when connect() returns False.
    ''' </summary>
    Function deletetrackingtransportedcontainers() As Integer
        Dim cn As MySqlConnection
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletetrackingtransportedcontainers"
                    .Parameters.AddWithValue("pnorrarixid", Me.Norrarix.norrarixid)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return 1
                End With

            End If

        Catch ex As MySqlException
            ' Error 1451 is MySQL's foreign-key refusal while other rows still reference this one.
            ' It shows a message, other MySqlException numbers show none, and both fall through to
            ' Return 0.
            If ex.Number = 1451 Then
                MsgBox("trackingtransportedcontainers in use", MsgBoxStyle.Critical, "Cannot delete")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return 0
    End Function

End Class
