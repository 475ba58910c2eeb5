' Maps rows of the internaldeliveryorder table to objects and writes them back to MySQL. Callers
' fill the properties through the constructor or setters, then call a select, add, edit or delete
' method. Each of these runs only when connect() returns True, sends one command on _cn and closes
' the connection in its Finally block. Reads use inline SQL filtered by norrarixID. Writes call
' stored procedures whose arguments come from the current property values, so add and edit need
' house and user set, while delete reads only docid.
Imports MySql.Data.MySqlClient

''' <summary>
''' Binary serialization also serializes the norrarix and User objects held in the fields, so
''' those types must be serializable too.
''' </summary>
<Serializable()>
Public Class internaldeliveryorder
    ''' <summary>
    ''' Key used by edit and delete. Neither the constructor nor the read methods set it, so it
    ''' stays 0 unless it is assigned.
    ''' </summary>
    Private _docid As Integer

    Property docid() As Integer
        Get
            Return _docid
        End Get
        Set(ByVal value As Integer)
            _docid = value
        End Set
    End Property
    Private _recipientName As String
    Property recipientName() As String
        Get
            Return _recipientName
        End Get
        Set(ByVal value As String)
            _recipientName = value
        End Set
    End Property

    Private _IDType As String
    Property IDType() As String
        Get
            Return _IDType
        End Get
        Set(ByVal value As String)
            _IDType = value
        End Set
    End Property
    ''' <summary>
    ''' Typed as Object and passed only to the edit procedure; nothing here reads or writes it
    ''' otherwise.
    ''' </summary>
    Private _docimage As Object
    Property docimage() As Object
        Get
            Return _docimage
        End Get
        Set(ByVal value As Object)
            _docimage = value
        End Set
    End Property

    Private _house As norrarix
    Property house() As norrarix
        Get
            Return _house
        End Get
        Set(ByVal value As norrarix)
            _house = value
        End Set
    End Property

    Private _docdate As Date
    Property docdate() As Date
        Get
            Return _docdate
        End Get
        Set(ByVal value As Date)
            _docdate = value
        End Set
    End Property
    Private _user As User
    Property user() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property


    ''' <summary>
    ''' Filled from the IDODate column on read. Neither add nor edit sends it.
    ''' </summary>
    Private _docstamp As Date
    Property docstamp() As Date
        Get
            Return _docstamp
        End Get
        Set(ByVal value As Date)
            _docstamp = value
        End Set
    End Property

    Private _docdescription As String
    Property docdescription() As String
        Get
            Return _docdescription
        End Get
        Set(ByVal value As String)
            _docdescription = value
        End Set
    End Property
    Private _IDNumber As String
    Property IDNumber() As String
        Get
            Return _IDNumber
        End Get
        Set(ByVal value As String)
            _IDNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional. An omitted pdocstamp becomes Date.MinValue, because Nothing is
    ''' the default of a value type. docid, docimage, docdate and docdescription keep their
    ''' defaults, so edit needs them assigned first.
    ''' </summary>
    Sub New(Optional ByVal phouse As norrarix = Nothing, Optional ByVal pIDType As String = "", Optional ByVal precipientName As String = "", Optional ByVal puser As User = Nothing, Optional ByVal pIDNumber As String = "", Optional ByVal pdocstamp As DateTime = Nothing)
        _recipientName = precipientName
        _IDType = pIDType
        _docstamp = pdocstamp
        _house = phouse
        _user = puser
        _IDNumber = pIDNumber
    End Sub

    ''' <summary>
    ''' Queries by the norrarixid of the current house, so house must be set first. The loop
    ''' overwrites dn on each row: with three matching rows the third is returned, and with none the
    ''' placeholder with empty strings and no house comes back. A failed connect() or any exception
    ''' returns Nothing.
    ''' </summary>
    Public Function selectInternaldeliveryorder() As internaldeliveryorder
        Dim dbCommand As New MySqlCommand
        Try
            If connect() Then
                With dbCommand
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from internaldeliveryorder where norrarixID = @norrarixid"
                    .Parameters.AddWithValue("@norrarixid", house.norrarixid)
                End With

                Dim drd As MySqlDataReader = dbCommand.ExecuteReader()
                Dim dn As New internaldeliveryorder(Nothing, "", "")

                While (drd.Read())
                    ' norrarix and User are rebuilt from their id columns only, and IDODate fills
                    ' docstamp.
                    dn = New internaldeliveryorder(New norrarix(drd("norrarixid")), drd("IDType"), drd("recipientName"), New User(drd("userid")), drd("IDNumber"), drd("IDODate"))
                End While
                drd.Close()

                Return dn
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            ' Finally runs even after the Returns inside Try, so the connection is closed on
            ' success, failure and exception alike.
            If dbCommand.Connection IsNot Nothing Then dbCommand.Connection.Close()
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Runs the same query keyed by the given id instead of house and adds a new object per row. No
    ''' matches give an empty ArrayList, while a failed connect() or an exception gives Nothing, so
    ''' callers must handle both.
    ''' </summary>
    Public Function selectInternaldeliveryorder(ByVal phouseid As Integer) As ArrayList
        Dim dbCommand As New MySqlCommand
        Try
            If connect() Then
                With dbCommand
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from internaldeliveryorder where norrarixID = @houseid"
                    .Parameters.AddWithValue("@houseid", phouseid)
                End With

                Dim drd As MySqlDataReader = dbCommand.ExecuteReader()
                Dim da As New ArrayList
                Dim dn As New internaldeliveryorder(Nothing, "", "")

                While (drd.Read())
                    dn = New internaldeliveryorder(New norrarix(drd("norrarixid")), drd("IDType"), drd("recipientName"), New User(drd("userid")), drd("IDNumber"), drd("IDODate"))
                    da.Add(dn)
                End While
                drd.Close()

                Return da
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If dbCommand.Connection IsNot Nothing Then dbCommand.Connection.Close()
        End Try

        Return Nothing
    End Function

    Function addInternaldeliveryorder() As Boolean

        Dim dbCommand As New MySqlCommand
        Try
            If connect() Then
                With dbCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addInternaldeliveryorder"

                    ' The name is stored upper-cased here, but edit sends it unchanged. A Nothing
                    ' recipientName, house or user throws inside Try, which ends in the message
                    ' box and a False result.
                    .Parameters.AddWithValue("precipientName", recipientName.ToUpper)
                    .Parameters.AddWithValue("pIDType", IDType)
                    .Parameters.AddWithValue("pNorrarixid", house.norrarixid)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pIDNumber", IDNumber)


                    .ExecuteNonQuery()
                    ' The Boolean return type converts 1 to True and 0 to False.
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If dbCommand.Connection IsNot Nothing Then dbCommand.Connection.Close()
            ' Disposal follows the close, and it runs even when connect() returned False.
            dbCommand.Dispose()
        End Try

        Return False
    End Function
    ''' <summary>
    ''' Sends every property, including docimage and docdate. Unlike add, a failure returns False
    ''' with no message, so the caller learns of an error only from the result.
    ''' </summary>
    Function editInternaldeliveryorder() As Boolean

        Dim dbCommand As New MySqlCommand
        Try
            If connect() Then
                With dbCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editInternaldeliveryorder"

                    ' With CommandType.StoredProcedure these names bind to the procedure's
                    ' parameters, so a name must match its counterpart in the procedure.
                    .Parameters.AddWithValue("pdocid", docid)
                    .Parameters.AddWithValue("phouserecipientName", recipientName)
                    .Parameters.AddWithValue("phouseIDType", IDType)
                    .Parameters.AddWithValue("phousedocimage", docimage)
                    .Parameters.AddWithValue("phouseid", house.norrarixid)
                    .Parameters.AddWithValue("phousedocdate", docdate)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("phousedocdescription", docdescription)
                    .Parameters.AddWithValue("pIDNumber", IDNumber)

                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            Return 0
        Finally
            If dbCommand.Connection IsNot Nothing Then dbCommand.Connection.Close()
            dbCommand.Dispose()
        End Try

        Return False
    End Function
    ''' <summary>
    ''' Needs only docid. It returns Integer 1 on success and 0 on an exception or when connect()
    ''' fails, not a Boolean like add and edit.
    ''' </summary>
    Function delete() As Integer
        Dim dbCommand As New MySqlCommand
        Try
            If connect() Then
                With dbCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteInternaldeliveryorder"

                    .Parameters.AddWithValue("phousedocid", docid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            ' Like add and unlike edit, delete shows the error to the user before returning 0.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If dbCommand.Connection IsNot Nothing Then dbCommand.Connection.Close()
            dbCommand.Dispose()
        End Try

        Return 0
    End Function

End Class
