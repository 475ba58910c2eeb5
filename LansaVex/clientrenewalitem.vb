' Represents one renewal item that links a client to a log sticker with expiry and last-renewal
' dates, and moves it to and from MySQL through stored procedures. Each data method first calls
' connect() and binds its command to the shared _cn connection. In Finally it closes that
' connection and disposes the command, so every method has to go through connect() again. The
' select methods all map reader rows the same way into new clientrenewalitem objects held in an
' ArrayList, and leave LastRenewedBy and User as Nothing. The add and edit methods read client,
' logsticker and User from the instance, so those must be set before either is called.
Imports System
Imports System.Security.Cryptography
Imports MySql.Data.MySqlClient
Imports System.Globalization
<Serializable()>
Public Class clientrenewalitem

    ''' <summary>
    ''' Key of the renewal row. Edit, delete and the by-ID select send it; add does not.
    ''' </summary>
    Private _clientrenewalitemid As Short
    Private _client As client
    Private _logsticker As logsticker
    Private _expirydate As Date
    Private _lastreneweddate As Date
    Private _lastrenewedby As employee
    Private _details As String
    ''' <summary>
    ''' Flag read back from the ItemFinished column. Only edit sends it to the database; add does
    ''' not.
    ''' </summary>
    Private _itemFinished As Short
    Private _user As User

    Public Property clientrenewalitemID() As Short
        Get
            Return _clientrenewalitemid
        End Get
        Set(ByVal value As Short)
            _clientrenewalitemid = value
        End Set
    End Property

    Public Property client() As client
        Get
            Return _client
        End Get
        Set(ByVal value As client)
            _client = value
        End Set
    End Property
    Public Property expirydate() As Date
        Get
            Return _expirydate
        End Get
        Set(ByVal value As Date)
            _expirydate = value
        End Set
    End Property

    Public Property logsticker() As logsticker
        Get
            Return _logsticker
        End Get
        Set(ByVal value As logsticker)
            _logsticker = value
        End Set
    End Property
    Public Property LastRenewedBy() As employee
        Get
            Return _lastrenewedby
        End Get
        Set(ByVal value As employee)
            _lastrenewedby = value
        End Set
    End Property
    Public Property LastRenewedDate() As Date
        Get
            Return _lastreneweddate
        End Get
        Set(ByVal value As Date)
            _lastreneweddate = value
        End Set
    End Property

    ''' <summary>
    ''' Uppercases on both set and get, so setting "oil filter" stores and returns "OIL FILTER". The
    ''' getter calls ToUpper on the field, so the field must not be Nothing. The constructor's
    ''' default of a single space covers items built without details.
    ''' </summary>
    Public Property [Details]() As String
        Get
            Return _details.ToUpper
        End Get
        Set(ByVal value As String)
            _details = value.ToUpper
        End Set
    End Property

    Public Property [ItemFinished]() As Short
        Get
            Return _itemFinished
        End Get
        Set(ByVal value As Short)
            _itemFinished = value
        End Set
    End Property

    Public Property [User]() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property

    ''' <summary>
    ''' Every parameter is optional so the select methods can build items positionally from reader
    ''' rows. Nothing for the Short and Date parameters becomes 0 and the default Date value.
    ''' ItemFinished, Details and User are set through their properties, so pDetails is uppercased
    ''' here. LastRenewedBy is the seventh argument, which the selects pass as Nothing.
    ''' </summary>
    Sub New(Optional pStickerID As Short = Nothing, Optional pclient As client = Nothing, Optional plogsticker As logsticker = Nothing, Optional pexpirydate As Date = Nothing, Optional pLastRenewedDate As Date = Nothing, Optional pDetails As String = " ", Optional pLastRenewedby As employee = Nothing, Optional pItemFinished As Short = 0, Optional pUser As User = Nothing)

        Me._clientrenewalitemid = pStickerID
        Me._client = pclient

        Me._logsticker = plogsticker
        Me._expirydate = pexpirydate
        Me._lastreneweddate = pLastRenewedDate
        Me._lastrenewedby = pLastRenewedby
        ItemFinished = pItemFinished

        Details = pDetails
        [User] = pUser
    End Sub
    ''' <summary>
    ''' Inserts the item through addcompanyclientrenewalitem, sending the client id, sticker id,
    ''' both dates, Details and the user id; the key and ItemFinished are not sent. Returns True
    ''' after the procedure runs and False when connect() fails. On any exception it shows the
    ''' message in a box and returns False.
    ''' </summary>
    Function addclientlogsticker() As Boolean
        Dim _cmd As New MySqlCommand
        Dim textInfo As TextInfo = New CultureInfo("en-US", False).TextInfo


        Try
            If connect() Then

                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = ("addcompanyclientrenewalitem")
                    ' client, logsticker and User are dereferenced here, so a Nothing in any of
                    ' them throws inside Try and ends in the Catch with False.
                    .Parameters.AddWithValue("pClientID", Me.client.clientid)
                    .Parameters.AddWithValue("pstickerid", Me.logsticker.stickerid)
                    .Parameters.AddWithValue("pexpirydate", Me.expirydate)
                    .Parameters.AddWithValue("pLastRenewedDate", Me.LastRenewedDate)
                    .Parameters.AddWithValue("pDetails", Me.Details)
                    .Parameters.AddWithValue("pUserID", Me.User.userid)
                    .ExecuteNonQuery()
                End With

                Return True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Also runs after a Return inside Try, so the connection is closed on success, failure
            ' and the no-connect path. Connection is still Nothing only when connect() returned
            ' False before it was assigned.
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try

        Return False
    End Function
    ''' <summary>
    ''' Returns the renewal items for Me.client.clientid from selectlogcompanyclientrenewalitems.
    ''' The list is empty when no rows come back. The result is Nothing when connect() fails or
    ''' anything throws, because the Catch is empty and execution falls through to the final Return.
    ''' </summary>
    Public Function selectclientlogsticker() As ArrayList
        Dim _dr As MySqlDataReader
        Dim _cmd As New MySqlCommand
        Try
            If connect() Then

                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = ("selectlogcompanyclientrenewalitems")
                    .Parameters.AddWithValue("pClientID", Me.client.clientid)

                    _dr = .ExecuteReader
                    Dim alclientlogsticker As New ArrayList
                    While _dr.Read
                        ' Reader values are Objects converted implicitly into the constructor's
                        ' Short, Date and String parameters. A DBNull in, for example, expirydate
                        ' fails that conversion, and the whole call returns Nothing instead of a
                        ' partial list. The Nothing argument fills LastRenewedBy, so loaded items
                        ' carry no employee or User.
                        Dim lgs As New clientrenewalitem(_dr.Item("ItemRenewalID"), _
                                                   New client(_dr.Item("ClientID"), _dr.Item("Clientname")), _
                                                   New logsticker(_dr.Item("stickerid"), _dr.Item("stickername")), _dr.Item("expirydate"), _dr.Item("lastrenewedDate"), _dr.Item("Details"), Nothing, _dr.Item("ItemFinished"))
                        alclientlogsticker.Add(lgs)
                    End While
                    _dr.Close()
                    Return alclientlogsticker
                End With
            End If

        Catch ex As Exception

        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same row mapping and Nothing-on-failure rule as selectclientlogsticker, but it sends no
    ''' parameters, so any filtering is left to selectAllclientrenewalitems.
    ''' </summary>
    Public Function selectAllclientrenewalitems() As ArrayList
        Dim _dr As MySqlDataReader
        Dim _cmd As New MySqlCommand
        Try
            If connect() Then

                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = ("selectAllclientrenewalitems")

                    _dr = .ExecuteReader
                    Dim alclientlogsticker As New ArrayList
                    While _dr.Read
                        Dim lgs As New clientrenewalitem(_dr.Item("ItemRenewalID"), _
                                                   New client(_dr.Item("ClientID"), _dr.Item("Clientname")), _
                                                   New logsticker(_dr.Item("stickerid"), _dr.Item("stickername")), _dr.Item("expirydate"), _dr.Item("lastrenewedDate"), _dr.Item("Details"), Nothing, _dr.Item("ItemFinished"))
                        alclientlogsticker.Add(lgs)
                    End While
                    _dr.Close()
                    Return alclientlogsticker
                End With
            End If

        Catch ex As Exception

        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Passes d1 and d2 as pdate1 and pdate2; the procedure decides which column they bound. Unlike
    ''' the other selects, it reads the key from a column named clientrenewalitemid, so that
    ''' procedure's result set must use that name.
    ''' </summary>
    Public Function selectclientlogstickerByDate(ByVal d1 As Date, ByVal d2 As Date) As ArrayList
        Dim _dr As MySqlDataReader
        Dim _cmd As New MySqlCommand
        Try
            If connect() Then

                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = ("selectlogcompanyclientrenewalitemsByDate")
                    .Parameters.AddWithValue("pdate1", d1)
                    .Parameters.AddWithValue("pdate2", d2)

                    _dr = .ExecuteReader
                    Dim alclientlogsticker As New ArrayList
                    While _dr.Read
                        Dim lgs As New clientrenewalitem(_dr.Item("clientrenewalitemid"), _
                                                   New client(_dr.Item("ClientID"), _dr.Item("Clientname")), _
                                                   New logsticker(_dr.Item("stickerid"), _dr.Item("stickername")), _dr.Item("expirydate"), _dr.Item("lastrenewedDate"), _dr.Item("Details"), Nothing, _dr.Item("ItemFinished"))
                        alclientlogsticker.Add(lgs)
                    End While
                    _dr.Close()
                    Return alclientlogsticker
                End With
            End If

        Catch ex As Exception

        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Looks up rows by this instance's clientrenewalitemID. It still returns an ArrayList rather
    ''' than a single item, and the list is empty when no row matches.
    ''' </summary>
    Public Function selectclientrenewalitemsByID() As ArrayList
        Dim _dr As MySqlDataReader
        Dim _cmd As New MySqlCommand
        Try
            If connect() Then

                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = ("selectclientrenewalitemsByID")
                    .Parameters.AddWithValue("pItemRenewalID", Me.clientrenewalitemID)

                    _dr = .ExecuteReader
                    Dim alclientlogsticker As New ArrayList
                    While _dr.Read
                        Dim lgs As New clientrenewalitem(_dr.Item("ItemRenewalID"), _
                                                   New client(_dr.Item("ClientID"), _dr.Item("Clientname")), _
                                                   New logsticker(_dr.Item("stickerid"), _dr.Item("stickername")), _dr.Item("expirydate"), _dr.Item("lastrenewedDate"), _dr.Item("Details"), Nothing, _dr.Item("ItemFinished"))
                        alclientlogsticker.Add(lgs)
                    End While
                    _dr.Close()
                    Return alclientlogsticker
                End With
            End If

        Catch ex As Exception

        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Keeps the NoOfItems value of the last row read. With no rows, counter stays 0, and a failed
    ''' connect or an exception also returns 0. A 0 therefore looks the same whether the result was
    ''' empty or the call failed.
    ''' </summary>
    Public Function SelectClientrenewalitemAlertsCount() As Integer
        Dim _dr As MySqlDataReader
        Dim _cmd As New MySqlCommand
        Try
            If connect() Then

                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    Dim counter As Integer
                    .CommandText = ("SelectClientrenewalitemAlertsCount")

                    _dr = .ExecuteReader

                    While _dr.Read
                        counter = _dr.Item("NoOfItems")

                    End While
                    _dr.Close()
                    Return counter
                End With
            End If

        Catch ex As Exception

        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Builds items from selectclientrenewalitemAlerts rows with the shared mapping. Returns an
    ''' empty list when no rows come back and Nothing on a failed connect or any exception.
    ''' </summary>
    Public Function selectAllclientrenewalitemAlert() As ArrayList
        Dim _dr As MySqlDataReader
        Dim _cmd As New MySqlCommand
        Try
            If connect() Then

                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = ("selectclientrenewalitemAlerts")

                    _dr = .ExecuteReader
                    Dim alclientlogsticker As New ArrayList
                    While _dr.Read
                        Dim lgs As New clientrenewalitem(_dr.Item("ItemRenewalID"), _
                                                   New client(_dr.Item("ClientID"), _dr.Item("clientname")), _
                                                   New logsticker(_dr.Item("stickerid"), _dr.Item("stickername")), _dr.Item("expirydate"), _dr.Item("lastrenewedDate"), _dr.Item("Details"), Nothing, _dr.Item("ItemFinished"))
                        alclientlogsticker.Add(lgs)
                    End While
                    _dr.Close()
                    Return alclientlogsticker
                End With
            End If

        Catch ex As Exception

        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Sends the full row, including the key and ItemFinished, to editcompanyclientrenewalitem.
    ''' Unlike add, an exception is swallowed without a message box, so callers see only False.
    ''' </summary>
    Public Function editclientlogsticker() As Boolean
        Dim _cmd As New MySqlCommand
        Try
            If connect() Then

                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = ("editcompanyclientrenewalitem")
                    .Parameters.AddWithValue("pItemRenewalID", Me.clientrenewalitemID)
                    .Parameters.AddWithValue("pClientID", Me.client.clientid)
                    .Parameters.AddWithValue("pstickerid", Me.logsticker.stickerid)
                    .Parameters.AddWithValue("pexpirydate", Me.expirydate)
                    .Parameters.AddWithValue("pLastRenewedDate", Me.LastRenewedDate)
                    .Parameters.AddWithValue("pUserID", Me.User.userid)


                    .Parameters.AddWithValue("pDetails", Me.Details)
                    .Parameters.AddWithValue("pItemFinished", Me.ItemFinished)
                    .ExecuteNonQuery()
                End With

                Return True
            End If

        Catch ex As Exception

            Return False
        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try

        Return False
    End Function
    ''' <summary>
    ''' Returns 1 once deletecompanyclientrenewalitem has run, ignoring how many rows
    ''' ExecuteNonQuery reports. So 1 means only that the call completed, not that a row with this
    ''' key existed. Returns 0 when connect() fails, or when the call throws, after an exclamation
    ''' message box.
    ''' </summary>
    Public Function deleteCompanyclientrenewalitem() As Integer
        Dim _cmd As New MySqlCommand
        Try
            If connect() Then

                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = ("deletecompanyclientrenewalitem")
                    .Parameters.AddWithValue("pclientrenewalitemid", Me.clientrenewalitemID)

                    .ExecuteNonQuery()
                    Return 1
                End With


            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try

        Return 0
    End Function

End Class
