' Holds one document's fields and moves them to and from a MySQL database through the
' documentshouse table and three stored procedures. Every data method follows the same path: call
' DocConnect, point a new MySqlCommand at _cn, bind parameters from this object's properties,
' execute, then close the connection in Finally. The select and add methods return ArrayLists of
' housedocument objects rather than HRdocument instances, so the type that holds the query inputs
' is not the type that reads produce. DocConnect must return True before _cn is used; when it does
' not, each method jumps to badconnection and returns its failure value.
Imports MySql.Data.MySqlClient

''' <summary>
''' Marked Serializable, so binary serialization copies every field; the norrarix and User objects
''' held here must also be serializable for that to succeed.
''' </summary>
<Serializable> Public Class HRdocument
    Private _docid As Integer
    Private _doctype, _docname As String
    ''' <summary>
    ''' Held as Object and passed to the stored procedures unchanged, so the MySQL provider picks
    ''' the parameter type from whatever runtime value is stored.
    ''' </summary>
    Private _docimage As Object
    ''' <summary>
    ''' Only norrarixid is read from this object when writing, so a house built from just an id is
    ''' enough for add and edit.
    ''' </summary>
    Private _house As norrarix
    Private _docdate As Date
    Private _user As User
    Private _docstamp As Date
    Private _docdescription As String
    Private _docnumber As String
    ''' <summary>
    ''' Not sent to any stored procedure here, and the select methods pass an empty string in its
    ''' place, so it only holds what the constructor or setter was given.
    ''' </summary>
    Private _docFileLocation As String
    Private _docFileExtension As String

    Public Property docid() As Integer
        Get
            Return _docid
        End Get
        Set(ByVal value As Integer)
            _docid = value
        End Set
    End Property

    Public Property docname() As String
        Get
            Return _docname
        End Get
        Set(ByVal value As String)
            _docname = value
        End Set
    End Property
    Public Property doctype() As String
        Get
            Return _doctype
        End Get
        Set(ByVal value As String)
            _doctype = value
        End Set
    End Property

    Public Property docimage() As Object
        Get
            Return _docimage
        End Get
        Set(ByVal value As Object)
            _docimage = value
        End Set
    End Property

    Public Property house() As norrarix
        Get
            Return _house
        End Get
        Set(ByVal value As norrarix)
            _house = value
        End Set
    End Property

    Public Property docdate() As Date
        Get
            Return _docdate
        End Get
        Set(ByVal value As Date)
            _docdate = value
        End Set
    End Property

    Public Property user() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property

    Public Property docstamp() As Date
        Get
            Return _docstamp
        End Get
        Set(ByVal value As Date)
            _docstamp = value
        End Set
    End Property

    Public Property docdescription() As String
        Get
            Return _docdescription
        End Get
        Set(ByVal value As String)
            _docdescription = value
        End Set
    End Property

    Public Property docnumber() As String
        Get
            Return _docnumber
        End Get
        Set(ByVal value As String)
            _docnumber = value
        End Set
    End Property

    Public Property DocFileLocation As String
        Get
            Return _docFileLocation
        End Get
        Set(value As String)
            _docFileLocation = value
        End Set
    End Property

    Public Property DocFileExtension As String
        Get
            Return _docFileExtension
        End Get
        Set(value As String)
            _docFileExtension = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional, so New HRdocument() gives id 0, empty strings, Nothing for the
    ''' image, house and user, and the default Date for both dates; such an object still works with
    ''' delete or the id-based select, which read only docid.
    ''' </summary>
    Sub New(Optional ByVal pdocid As Integer = 0, Optional ByVal pdoctype As String = "",
            Optional ByVal pdocname As String = "", Optional ByVal pdocimage As Object = Nothing,
            Optional ByVal phouse As norrarix = Nothing, Optional ByVal pdocdate As Date = Nothing,
            Optional ByVal puser As User = Nothing, Optional ByVal pdocstamp As Date = Nothing, Optional ByVal pdocdescription As String = "",
            Optional ByVal pdocnumber As String = "", Optional ByVal pdocFileLocation As String = "",
            Optional ByVal pDocFileExtension As String = "")
        _docid = pdocid
        _doctype = pdoctype
        _docname = pdocname
        _doctype = pdoctype
        _docimage = pdocimage
        _docstamp = pdocstamp
        _house = phouse
        _docdate = pdocdate
        _user = puser
        _docdescription = pdocdescription
        _docnumber = pdocnumber
        ' The file fields go through their properties while the rest write fields directly; both
        ' setters only store the value, so the result is the same.
        Me.DocFileExtension = pDocFileExtension
        Me.DocFileLocation = pdocFileLocation
    End Sub

    ''' <summary>
    ''' Loads the rows whose housedocid equals docid, so docid must be set first; with docid 42 the
    ''' query matches housedocid = 42.
    ''' </summary>
    Function selecthousedocument() As ArrayList
        Dim pcmd As New MySqlCommand
        Try
            ' When DocConnect returns False the GoTo lands on badconnection at the end of the Try,
            ' Finally runs with Connection still Nothing, and the method falls through to Return
            ' Nothing.
            If Not DocConnect() Then GoTo badconnection
            With pcmd
                .Connection = _cn
                .CommandType = CommandType.Text
                .CommandText = "select * from documentshouse where housedocid = @housedocid"
                ' Bound as a parameter, the id is sent as a value rather than spliced into the SQL
                ' text.
                .Parameters.AddWithValue("@housedocid", docid)
                Dim dr As MySqlDataReader = pcmd.ExecuteReader
                Dim x As New ArrayList
                Dim temphousedoc As New housedocument
                While dr.Read
                    ' Columns are read by name and passed by position, so the argument order must
                    ' match housedocument's constructor; the file location is passed as an empty
                    ' string because it is not read from the row.
                    temphousedoc = New housedocument(dr("housedocid"), dr("housedoctype"), dr("housedocname"),
                        dr("housedocimage"), New norrarix(dr("houseid")), dr("housedocdate"),
                        New User(dr("userid")), dr("housedocstamp"), dr("housedocdescription"), dr("housedocnumber"), "", dr("DocFileExtension"))
                    x.Add(temphousedoc)
                End While
                ' On the normal path the reader is closed before Return, and Finally then closes
                ' the connection.
                dr.Close()
                Return x
            End With
badconnection:
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
        Finally
            ' Finally also runs after the Return inside the Try, so the connection is closed on
            ' success and after an error; the close is skipped only when DocConnect failed before
            ' Connection was set.
            If pcmd.Connection IsNot Nothing Then pcmd.Connection.Close()
        End Try
        ' Nothing means the connection failed or an exception was reported. An empty list means
        ' no rows matched, so callers must tell the two apart.
        Return Nothing
    End Function

    ''' <summary>
    ''' Same flow as the parameterless overload but filters on houseid, returning every document of
    ''' one house; phouseid 7 yields all rows with houseid = 7, or an empty list when there are
    ''' none.
    ''' </summary>
    Function selecthousedocument(ByVal phouseid As Integer) As ArrayList
        Dim pcmd As New MySqlCommand
        Try
            If Not DocConnect() Then GoTo badconnection
            With pcmd
                .Connection = _cn
                .CommandType = CommandType.Text
                .CommandText = "select * from documentshouse where houseid = @houseid"
                .Parameters.AddWithValue("@houseid", phouseid)
                Dim dr As MySqlDataReader = pcmd.ExecuteReader
                Dim x As New ArrayList
                Dim temphousedoc As New housedocument
                While dr.Read
                    temphousedoc = New housedocument(dr("housedocid"), dr("housedoctype"), dr("housedocname"),
                        dr("housedocimage"), New norrarix(dr("houseid")), dr("housedocdate"),
                        New User(dr("userid")), dr("housedocstamp"), dr("housedocdescription"), dr("housedocnumber"), "", dr("DocFileExtension"))
                    x.Add(temphousedoc)
                End While
                dr.Close()
                Return x
            End With
badconnection:
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
        Finally
            If pcmd.Connection IsNot Nothing Then pcmd.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Inserts this document through the addhousedocument procedure and returns the row that
    ''' procedure selects back, wrapped in a list.
    ''' </summary>
    Function addhousedocument() As ArrayList
        Dim pcmd As New MySqlCommand
        Try
            If Not DocConnect() Then GoTo badconnection
            With pcmd
                .Connection = _cn
                .CommandType = CommandType.StoredProcedure
                .CommandText = "addhousedocument"
                .Parameters.AddWithValue("phousedocname", docname)
                .Parameters.AddWithValue("phousedoctype", doctype)
                .Parameters.AddWithValue("phousedocimage", docimage)
                ' house and user must be set before calling, since their ids are read here and a
                ' Nothing reference throws into the Catch, which shows the message and returns
                ' Nothing.
                .Parameters.AddWithValue("phouseid", house.norrarixid)
                .Parameters.AddWithValue("phousedocdate", docdate)
                .Parameters.AddWithValue("puserid", user.userid)
                .Parameters.AddWithValue("phousedocdescription", docdescription)
                .Parameters.AddWithValue("phousedocnumber", docnumber)
                .Parameters.AddWithValue("pDocFileExtension", DocFileExtension)
                ' SingleRow tells the reader to expect one row, so the list is meant to hold at
                ' most one document.
                Dim dr As MySqlDataReader = pcmd.ExecuteReader(CommandBehavior.SingleRow)
                Dim x As New ArrayList
                Dim temphousedoc As New housedocument
                While dr.Read
                    ' This result set names the house column norrarixid, while the
                    ' documentshouse select uses houseid.
                    temphousedoc = New housedocument(dr("housedocid"), dr("housedoctype"), dr("housedocname"),
                        dr("housedocimage"), New norrarix(dr("norrarixid")), dr("housedocdate"),
                        New User(dr("userid")), dr("housedocstamp"))
                    ' Only the first eight constructor arguments are supplied here, so the
                    ' description, number and file fields of the returned object are not filled
                    ' from the row.
                    x.Add(temphousedoc)
                End While
                dr.Close()
                Return x
            End With
badconnection:
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
        Finally
            If pcmd.Connection IsNot Nothing Then pcmd.Connection.Close()
            ' Unlike the select methods, add, edit and delete also dispose the command after
            ' closing its connection.
            pcmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Updates the row identified by docid through the edithousedocument procedure; True means
    ''' ExecuteNonQuery finished without error, not that a row changed.
    ''' </summary>
    Function edithousedocument() As Boolean
        Dim pcmd As New MySqlCommand
        Try
            If Not DocConnect() Then GoTo badconnection
            With pcmd
                .Connection = _cn
                .CommandType = CommandType.StoredProcedure
                .CommandText = "edithousedocument"
                ' docid picks the row to change, so an object still holding id 0 sends 0 as the
                ' key.
                .Parameters.AddWithValue("pdocid", docid)
                .Parameters.AddWithValue("phousedocname", docname)
                .Parameters.AddWithValue("phousedoctype", doctype)
                .Parameters.AddWithValue("phousedocimage", docimage)
                .Parameters.AddWithValue("phouseid", house.norrarixid)
                .Parameters.AddWithValue("phousedocdate", docdate)
                .Parameters.AddWithValue("puserid", user.userid)
                .Parameters.AddWithValue("phousedocdescription", docdescription)
                .Parameters.AddWithValue("phousedocnumber", docnumber)
                .ExecuteNonQuery()
                Return True
            End With
badconnection:
        Catch ex As Exception
            ' Errors are not shown here: the caller only gets False, the same value as a failed
            ' connection, so the two cannot be told apart.
            Return False
        Finally
            If pcmd.Connection IsNot Nothing Then pcmd.Connection.Close()
            pcmd.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Deletes the row whose id is docid via deletehousedocument and returns 1 when the call ran, 0
    ''' otherwise; 1 does not confirm that a row existed.
    ''' </summary>
    Function delete() As Integer
        Dim pcmd As New MySqlCommand
        Try
            If Not DocConnect() Then GoTo badconnection
            With pcmd
                .Connection = _cn
                .CommandType = CommandType.StoredProcedure
                .CommandText = "deletehousedocument"
                .Parameters.AddWithValue("phousedocid", docid)
                .ExecuteNonQuery()
                Return 1
            End With
badconnection:
        Catch ex As Exception
            ' Like the select and add methods, delete reports the error to the user in a message box
            ' instead of swallowing it.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
        Finally
            If pcmd.Connection IsNot Nothing Then pcmd.Connection.Close()
            pcmd.Dispose()
        End Try
        ' Reached only after a failed DocConnect or after the Catch, because the Return 1 inside
        ' the Try leaves before this line.
        Return 0
    End Function
End Class
