' Reads and writes shipment BL tracking rows in MySQL through stored procedures, plus one plain
' query for the list of status values. Each data method builds a MySqlCommand on the shared _cn
' connection only after connect() returns True, binds the object's properties as named parameters,
' runs it, and closes the connection in Finally whatever the outcome. Loading builds new instances
' from reader rows through the constructor, so status and remarks pass through the upper-casing
' setters. Writes read myNorrarix, and edit also reads User, so those must be set first; rows
' loaded by the select carry no User.
Imports MySql.Data.MySqlClient
Imports System.Globalization

''' <summary>
''' One tracking record for a shipment, keyed by its norrarix id. Each method runs a stored
''' procedure with the same name as the method, except selecttrackingNewBLStatus.
''' </summary>
<Serializable()>
Public Class trackingNewBLsReceived
    ''' <summary>
    ''' The data methods read only this norrarix's norrarixid, and add also reads its consignee
    ''' email.
    ''' </summary>
    Private _Norrarix As norrarix
    ''' <summary>
    ''' An omitted constructor date arrives as Nothing, which for a Date is 1 January 0001 00:00,
    ''' and that value is what add and edit send.
    ''' </summary>
    Private _DateReceived As Date
    Private _DateFinalDocumentsReceived As Date
    Private _DateBLSentForIDF As Date
    ''' <summary>
    ''' Status and remarks are held already upper-cased by their setters, and the constructor's ""
    ''' defaults keep them non-null.
    ''' </summary>
    Private _BLStatus As String
    Private _BLRemarks As String
    Private _dateUpdated As Date
    Private _user As User

    Public Overloads Property DateReceived As Date
        Get
            Return _DateReceived
        End Get
        Set(ByVal Value As Date)
            _DateReceived = Value
        End Set
    End Property

    Public Overloads Property myNorrarix As norrarix
        Get
            Return _Norrarix
        End Get
        Set(ByVal Value As norrarix)
            _Norrarix = Value
        End Set
    End Property

    Public Overloads Property DateFinalDocumentsReceived As Date
        Get
            Return _DateFinalDocumentsReceived
        End Get
        Set(ByVal Value As Date)
            _DateFinalDocumentsReceived = Value
        End Set
    End Property

    Public Overloads Property BLRemarks As String
        Get
            Return _BLRemarks.ToUpper
        End Get
        Set(ByVal Value As String)
            ' ToUpper is called on the incoming value, so setting Nothing throws
            ' NullReferenceException; pass "" for no remarks.
            _BLRemarks = Value.ToUpper()
        End Set
    End Property

    Public Overloads Property BLStatus As String
        Get
            Return _BLStatus.ToUpper()
        End Get
        Set(ByVal Value As String)
            _BLStatus = Value.ToUpper
        End Set
    End Property

    Public Overloads Property DateBLSentForIDF As Date
        Get
            Return _DateBLSentForIDF
        End Get
        Set(ByVal Value As Date)
            _DateBLSentForIDF = Value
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
    ''' Each argument goes through its property, so status and remarks are upper-cased on the way
    ''' in, while omitted dates become Date.MinValue.
    ''' </summary>
    Sub New(Optional pNorrarix As norrarix = Nothing, Optional pDateReceived As Date = Nothing, Optional pDateFinalDocumentsReceived As Date = Nothing, Optional pBLRemarks As String = "", Optional pBLStatus As String = "", Optional pDateBLSentForIDF As Date = Nothing, Optional pDateUpdated As Date = Nothing, Optional pUser As User = Nothing)
        Me.myNorrarix = pNorrarix
        Me.DateReceived = pDateReceived
        Me.DateFinalDocumentsReceived = pDateFinalDocumentsReceived
        Me.BLRemarks = pBLRemarks
        Me.BLStatus = pBLStatus
        Me.DateBLSentForIDF = pDateBLSentForIDF
        Me.DateUpdated = pDateUpdated
        Me.User = pUser
    End Sub

    ''' <summary>
    ''' The user id comes from usID, not from the User property. myNorrarix and its consignee must
    ''' be set, because the norrarix id and the consignee email are both read. If connect()
    ''' returns False nothing runs and the function returns its default, False.
    ''' </summary>
    Function addtrackingNewBLsReceived(ByVal usID As Integer) As Boolean
        Dim cm As New MySqlCommand
        Dim tx As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cn As MySqlConnection
        Try
            If connect() Then
                With cm
                    ' The command borrows the shared _cn connection, and the Finally block closes
                    ' it through cm.Connection, so each call leaves _cn closed.
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addtrackingNewBLsReceived"

                    ' The connector binds stored-procedure arguments by name, so each name here
                    ' must match the procedure's parameter name.
                    .Parameters.AddWithValue("pDateReceived", Me.DateReceived)
                    .Parameters.AddWithValue("pDateFinalDocumentsReceived", Me.DateFinalDocumentsReceived)
                    .Parameters.AddWithValue("pNorrarixid", Me.myNorrarix.norrarixid)
                    .Parameters.AddWithValue("puserID", usID)
                    .Parameters.AddWithValue("pBLStatus", Me.BLStatus)
                    .Parameters.AddWithValue("pBLRemarks", Me.BLRemarks())
                    .Parameters.AddWithValue("pDateBLSentForIDF", Me.DateBLSentForIDF)
                    .Parameters.AddWithValue("pDateUpdated", Me.DateUpdated())
                    ' A Nothing consignee raises NullReferenceException here, which the Catch
                    ' shows in a message box before returning False.
                    .Parameters.AddWithValue("pConsigneeEmail", Me.myNorrarix.consignee.email)
                    .ExecuteNonQuery()
                    ' Returning inside Try still runs Finally, so the connection is closed before
                    ' the caller sees True.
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
    ''' Returns every record for one norrarix id, or an empty list when there are none. It returns
    ''' Nothing when the connection fails or any exception is raised, and shows no message.
    ''' </summary>
    Function selecttrackingNewBLsReceived(ByVal pNorrarixid As Integer) As ArrayList
        Dim cn As MySqlConnection
        Dim cm As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selecttrackingNewBLsReceived"
                    .Parameters.AddWithValue("pNorrarixid", pNorrarixid)

                    dr = .ExecuteReader
                    Dim arr As New ArrayList
                    Dim xTrack As trackingNewBLsReceived
                    ' Rows are appended in the order the procedure returns them, so arr keeps that
                    ' order.
                    Do While dr.Read = True
                        ' A null final-documents date is read as 1 January 2001, which parses the
                        ' same day-first or month-first. The other columns go to the constructor
                        ' as read. Each norrarix carries only its id, and User stays Nothing.
                        xTrack = New trackingNewBLsReceived(New norrarix(dr.Item("Norrarixid")), dr.Item("DateReceived"),
                                                IIf(dr.Item("DateFinalDocumentsReceived") Is DBNull.Value, CDate("01/01/2001"), dr.Item("DateFinalDocumentsReceived")), dr.Item("BLRemarks"), dr.Item("BLStatus"), dr.Item("DateBLSentForIDF"), dr.Item("DateUpdated"))
                        arr.Add(xTrack)
                    Loop
                    ' The reader is closed before the connection, and the later close in Finally
                    ' has no effect on a connection already closed.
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
    ''' Runs a fixed text query rather than a procedure and turns each row of
    ''' trackingnewblsreceivedstatus into a bare instance that carries only BLStatus, upper-cased by
    ''' the constructor. Its norrarix and User are Nothing, its dates are Date.MinValue and its
    ''' remarks are "". It returns Nothing on connection failure or any exception.
    ''' </summary>
    Function selecttrackingNewBLStatus() As ArrayList
        Dim cn As MySqlConnection
        Dim cm As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from trackingnewblsreceivedstatus"
                    dr = .ExecuteReader
                    Dim arr As New ArrayList
                    Do While dr.Read = True
                        arr.Add(New trackingNewBLsReceived(Nothing, Nothing, Nothing, "", dr.Item("BLStatus")))
                    Loop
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
    ''' Writes the current values back, matched by norrarix id. Unlike add, the user id comes from
    ''' Me.User, and neither DateUpdated nor the consignee email is sent. An instance loaded by
    ''' selecttrackingNewBLsReceived has User set to Nothing, so User must be set first, or the
    ''' NullReferenceException is caught and False returned. Errors show no message, and if
    ''' connect() returns False the result is the default, False.
    ''' </summary>
    Function edittrackingNewBLsReceived() As Boolean
        Dim cn As MySqlConnection
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "edittrackingNewBLsReceived"

                    .Parameters.AddWithValue("pDateReceived", Me.DateReceived)
                    .Parameters.AddWithValue("pDateFinalDocumentsReceived", Me.DateFinalDocumentsReceived)
                    .Parameters.AddWithValue("pNorrarixid", Me.myNorrarix.norrarixid)
                    .Parameters.AddWithValue("puserID", Me.User.userid)
                    .Parameters.AddWithValue("pBLStatus", Me.BLStatus)
                    .Parameters.AddWithValue("pBLRemarks", Me.BLRemarks())
                    .Parameters.AddWithValue("pDateBLSentForIDF", Me.DateBLSentForIDF)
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
    ''' Deletes by norrarix id and returns 1 on success and 0 otherwise, including when connect()
    ''' returns False.
    ''' </summary>
    Function deletetrackingNewBLsReceived() As Integer
        Dim cn As MySqlConnection
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletetrackingNewBLsReceived"
                    .Parameters.AddWithValue("pnorrarixid", Me.myNorrarix.norrarixid)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return 1
                End With

            End If

        Catch ex As MySqlException
            ' MySQL error 1451 is the foreign-key refusal raised while other rows still reference
            ' the one being deleted. Other MySqlException numbers show nothing, and both paths
            ' fall through to the final Return 0.
            If ex.Number = 1451 Then
                MsgBox("trackingNewBLsReceived in use", MsgBoxStyle.Critical, "Cannot delete")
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
