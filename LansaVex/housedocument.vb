' Moves one norrarix document between this object and the database. The object's fields become the
' parameters of the add, edit and delete stored procedures. The two selecthousedocument overloads
' rebuild objects from documentshouse rows, either by document id or by house id. Each database
' method calls DocConnect, runs one command on _cn and closes that connection in its Finally
' block, so no connection stays open between calls and the calls can be made in any order. Every
' database method catches all exceptions and reports failure by its return value (Nothing, False
' or 0).
Imports MySql.Data.MySqlClient
''' <summary>
''' One document attached to an norrarix. It is read from the documentshouse table and written
''' through the addhousedocument, edithousedocument and deletehousedocument stored procedures.
''' </summary>
<Serializable()> Public Class housedocument
    Private _docid As Integer
    Private _doctype As String
    Private _docname As String
    ''' <summary>
    ''' Kept as Object so the housedocimage column value, including DBNull, can be stored without
    ''' any conversion.
    ''' </summary>
    Private _docimage As Object
    ''' <summary>
    ''' Only norrarixid of this object is sent to the database; rows read back get a new norrarix
    ''' built from the id column alone.
    ''' </summary>
    Private _house As norrarix
    Private _docdate As Date
    ''' <summary>
    ''' Add and edit read userid from this object, so it must be set before either call.
    ''' </summary>
    Private _user As User
    ''' <summary>
    ''' Neither add nor edit sends this value; it is only filled from the housedocstamp column when
    ''' rows are read.
    ''' </summary>
    Private _docstamp As Date
    Private _docdescription As String
    Private _docnumber As String
    ''' <summary>
    ''' No procedure call here sends this value, and every object built from a database row gets an
    ''' empty string for it.
    ''' </summary>
    Private _docFileLocation As String
    ''' <summary>
    ''' Only addhousedocument sends this value; the selects read it back from the DocFileExtension
    ''' column.
    ''' </summary>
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

    Public Property DocFileLocation() As String
        Get
            Return _docFileLocation
        End Get
        Set(ByVal value As String)
            _docFileLocation = value
        End Set
    End Property
    Public Property DocFileExtension() As String
        Get
            Return _docFileExtension
        End Get
        Set(ByVal value As String)
            _docFileExtension = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional, so a bare New housedocument() gives docid 0, empty strings and
    ''' Nothing references. A Date argument defaulting to Nothing becomes Date.MinValue (1 January
    ''' of year 1), not a null date.
    ''' </summary>
    Public Sub New(Optional ByVal pdocid As Integer = 0, Optional ByVal pdoctype As String = "", Optional ByVal pdocname As String = "", Optional ByVal pdocimage As Object = Nothing, Optional ByVal phouse As norrarix = Nothing, Optional ByVal pdocdate As Date = Nothing, Optional ByVal puser As User = Nothing, Optional ByVal pdocstamp As Date = Nothing, Optional ByVal pdocdescription As String = "", Optional ByVal pdocnumber As String = "", Optional ByVal pdocFileLocation As String = "", Optional pDocFileExtension As String = "")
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
        ' These last two values go through their properties, which only store them, so the effect
        ' is the same as the direct field writes above.
        Me.DocFileExtension = pDocFileExtension
        Me.DocFileLocation = pdocFileLocation
    End Sub

    ''' <summary>
    ''' Inserts through the addhousedocument procedure and returns the row that procedure hands
    ''' back, wrapped in an ArrayList. docid, docstamp and DocFileLocation are not sent. Returns
    ''' Nothing when DocConnect fails or anything throws, including the NullReferenceException
    ''' raised when house or user is Nothing.
    ''' </summary>
    Public Function addhousedocument() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If DocConnect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addhousedocument"
                    .Parameters.AddWithValue("phousedocname", Me.docname)
                    .Parameters.AddWithValue("phousedoctype", Me.doctype)
                    .Parameters.AddWithValue("phousedocimage", Me.docimage)
                    .Parameters.AddWithValue("phouseid", Me.house.norrarixid)
                    .Parameters.AddWithValue("phousedocdate", Me.docdate)
                    .Parameters.AddWithValue("puserid", Me.user.userid)
                    .Parameters.AddWithValue("phousedocdescription", Me.docdescription)
                    .Parameters.AddWithValue("phousedocnumber", Me.docnumber)
                    .Parameters.AddWithValue("pDocFileExtension", Me.DocFileExtension)
                    ' SingleRow reads at most one row, so the list holds zero or one
                    ' housedocument. The house id column here is norrarixid, not the houseid
                    ' column the selects read.
                    Dim reader As MySqlDataReader = .ExecuteReader(CommandBehavior.SingleRow)
                    Dim houssdocidlist As ArrayList = New ArrayList()
                    Dim bdoc = New housedocument()
                    While reader.Read
                        ' Only the first eight constructor arguments are filled, so the returned
                        ' object has empty description, number, location and extension even though
                        ' some of these were just sent.
                        bdoc = New housedocument(reader("housedocid"), reader("housedoctype"), reader("housedocname"), reader("housedocimage"), New norrarix(reader("norrarixid")), reader("housedocdate"), New User(reader("userid")), reader("housedocstamp"))
                        houssdocidlist.Add(bdoc)
                    End While
                    reader.Close()
                    ' Returning from inside the With block still runs Finally, which closes the
                    ' connection after the reader is closed.
                    Return houssdocidlist
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Updates the row whose id is docid and returns True once ExecuteNonQuery completes, whatever
    ''' the number of rows affected, so an unmatched docid still gives True. DocFileExtension,
    ''' DocFileLocation and docstamp are not sent. Returns False if DocConnect fails or any
    ''' exception is thrown, including a missing house or user.
    ''' </summary>
    Public Function edithousedocument() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If DocConnect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "edithousedocument"
                    .Parameters.AddWithValue("pdocid", Me.docid)
                    .Parameters.AddWithValue("phousedocname", Me.docname)
                    .Parameters.AddWithValue("phousedoctype", Me.doctype)
                    .Parameters.AddWithValue("phousedocimage", Me.docimage)
                    .Parameters.AddWithValue("phouseid", Me.house.norrarixid)
                    .Parameters.AddWithValue("phousedocdate", Me.docdate)
                    .Parameters.AddWithValue("puserid", Me.user.userid)
                    .Parameters.AddWithValue("phousedocdescription", Me.docdescription)
                    .Parameters.AddWithValue("phousedocnumber", Me.docnumber)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Deletes by docid alone and returns 1 on completion, or 0 when DocConnect fails or the call
    ''' throws. Unlike add and edit, it also shows the exception message in a message box.
    ''' </summary>
    Public Function delete() As Integer
        Dim cmd As New MySqlCommand
        Try
            If DocConnect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletehousedocument"
                    .Parameters.AddWithValue("phousedocid", Me.docid)

                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Reads the documentshouse row matching this object's docid. The command is awaited, but rows
    ''' are then read with the synchronous Read. The task's result is an empty list when no row
    ''' matches and Nothing on failure, so callers must check for both.
    ''' </summary>
    Public Async Function selecthousedocument() As Task(Of ArrayList)
        Dim cmd As New MySqlCommand
        Try
            If DocConnect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from documentshouse where housedocid = @housedocid"
                    ' The id is bound as a parameter, not written into the SQL text.
                    .Parameters.AddWithValue("@housedocid", Me.docid)
                    Dim reader As MySqlDataReader = Await .ExecuteReaderAsync
                    Dim docslist As ArrayList = New ArrayList()
                    Dim bdoc = New housedocument()
                    While reader.Read
                        ' The typed constructor parameters convert each column implicitly. A
                        ' DBNull in a date or string column throws, and the Catch turns the whole
                        ' call into Nothing. housedocimage is typed Object, so it accepts DBNull.
                        ' DocFileLocation is always passed as an empty string.
                        bdoc = New housedocument(reader("housedocid"), reader("housedoctype"), reader("housedocname"), reader("housedocimage"), New norrarix(reader("houseid")), CDate(reader("housedocdate")), New User(reader("userid")), reader("housedocstamp"), reader("housedocdescription"), reader("housedocnumber"), "", reader("DocFileExtension"))
                        docslist.Add(bdoc)
                    End While
                    reader.Close()
                    Return docslist
                End With
            End If
        Catch ex As Exception

            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Uses the same mapping as the parameterless overload but filters on houseid, so it can return
    ''' many documents for one norrarix. It uses phouseid instead of any field of this object, so it
    ''' works on a bare New housedocument().
    ''' </summary>
    Public Async Function selecthousedocument(ByVal phouseid As Integer) As Task(Of ArrayList)
        Dim cmd As New MySqlCommand
        Try
            If DocConnect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from documentshouse where houseid = @houseid"
                    .Parameters.AddWithValue("@houseid", phouseid)
                    Dim reader As MySqlDataReader = Await .ExecuteReaderAsync
                    Dim docslist As ArrayList = New ArrayList()
                    Dim bdoc = New housedocument()
                    While reader.Read
                        ' A DBNull in any typed column of any row ends the loop with an exception,
                        ' and the documents already read are lost because the method then returns
                        ' Nothing.
                        bdoc = New housedocument(reader("housedocid"), reader("housedoctype"), reader("housedocname"), reader("housedocimage"), New norrarix(reader("houseid")), CDate(reader("housedocdate")), New User(reader("userid")), reader("housedocstamp"), reader("housedocdescription"), reader("housedocnumber"), "", reader("DocFileExtension"))
                        docslist.Add(bdoc)
                    End While
                    reader.Close()
                    Return docslist
                End With
            End If
        Catch ex As Exception

            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return Nothing
    End Function

End Class
