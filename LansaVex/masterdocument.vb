' Holds one row of the documentsmaster table, a document record tied to an OceanMaster and a User,
' and moves it to and from MySQL. The two selectmasterdocument overloads read rows by docid or by
' masterid into new instances. addmasterdocument inserts through a stored procedure and reads back
' the row it returns, while editmasterdocument and delete change or remove the row named by docid.
' Related objects are carried by id only: rows fill in just the OceanMaster and User ids, and
' writes send only master.oceanmasterid and user.userid. Each method uses connect() and _cn and
' closes the connection in Finally.
Imports MySql.Data.MySqlClient

<Serializable()> _
Public Class masterdocument
    Private _docid As Integer
    Private _doctype As String
    Private _docname As String
    ''' <summary>
    ''' Sent by addmasterdocument but not passed by editmasterdocument.
    ''' </summary>
    Private _lastindex As String
    Private _master As OceanMaster
    Private _docdate As DateTime
    Private _user As User
    ''' <summary>
    ''' Only filled from rows; neither add nor edit sends it, so a value set here is not written.
    ''' </summary>
    Private _docstamp As DateTime
    Private _docdescription As String
    Private _docnumber As String

    Public Property docid As Integer
        Get
            Return _docid
        End Get
        Set(value As Integer)
            _docid = value
        End Set
    End Property
    Public Property docname As String
        Get
            Return _docname
        End Get
        Set(value As String)
            _docname = value
        End Set
    End Property
    Public Property doctype As String
        Get
            Return _doctype
        End Get
        Set(value As String)
            _doctype = value
        End Set
    End Property
    Public Property lastindex As String
        Get
            Return _lastindex
        End Get
        Set(value As String)
            _lastindex = value
        End Set
    End Property
    Public Property master As OceanMaster
        Get
            Return _master
        End Get
        Set(value As OceanMaster)
            _master = value
        End Set
    End Property
    Public Property docdate As DateTime
        Get
            Return _docdate
        End Get
        Set(value As DateTime)
            _docdate = value
        End Set
    End Property
    Public Property user As User
        Get
            Return _user
        End Get
        Set(value As User)
            _user = value
        End Set
    End Property
    Public Property docstamp As DateTime
        Get
            Return _docstamp
        End Get
        Set(value As DateTime)
            _docstamp = value
        End Set
    End Property
    Public Property docdescription As String
        Get
            Return _docdescription
        End Get
        Set(value As String)
            _docdescription = value
        End Set
    End Property
    Public Property docnumber As String
        Get
            Return _docnumber
        End Get
        Set(value As String)
            _docnumber = value
        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional. DateTime arguments defaulting to Nothing become
    ''' DateTime.MinValue, and the object references stay Nothing, so master and user must be set
    ''' before add or edit.
    ''' </summary>
    Public Sub New(Optional ByVal pdocid As Integer = 0, Optional ByVal pdoctype As String = "", Optional ByVal pdocname As String = "", Optional ByVal plastindex As String = "", Optional ByVal pmaster As OceanMaster = Nothing, Optional ByVal pdocdate As DateTime = Nothing, Optional ByVal puser As User = Nothing, Optional ByVal pdocstamp As DateTime = Nothing, Optional ByVal pdocdescription As String = "", Optional ByVal pdocnumber As String = "")
        _docid = pdocid
        _doctype = pdoctype
        _docname = pdocname
        _doctype = pdoctype
        _lastindex = plastindex
        _docstamp = pdocstamp
        _master = pmaster
        _docdate = pdocdate
        _user = puser
        _docdescription = pdocdescription
        _docnumber = pdocnumber

    End Sub

    ''' <summary>
    ''' Looks up rows by the docid already set on this instance, so set docid first. Exceptions are
    ''' swallowed without a message and return Nothing; an unmatched docid returns an empty
    ''' ArrayList.
    ''' </summary>
    Public Function selectmasterdocument() As ArrayList
        Dim mycm As New MySqlCommand
        Try
            If connect() Then
                With mycm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from documentsmaster where docid = @docid"
                    .Parameters.AddWithValue("@docid", Me.docid)
                    Dim mydr As MySqlDataReader = .ExecuteReader
                    Dim myitems As ArrayList = New ArrayList()
                    ' This first instance is replaced on each Read; the list holds only instances
                    ' built from rows.
                    Dim myi As New masterdocument
                    While mydr.Read
                        ' Only masterid, userid and the document's own columns come from the row.
                        ' The other OceanMaster and User arguments are fixed literals, so no
                        ' property of those two objects except the id reflects the database. A
                        ' NULL in any column read by name fails its conversion, and the whole call
                        ' returns Nothing.
                        myi = New masterdocument(mydr.Item("docid"), mydr.Item("doctype"), mydr.Item("docname"), mydr.Item("lastindex"), New OceanMaster(mydr.Item("masterid"), DateTime.MinValue, "", 0, "", "", DateTime.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, DateTime.MinValue, "", "", Nothing, "", Nothing, Nothing, DateTime.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), mydr.Item("docdate"), New User(mydr.Item("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), mydr.Item("docstamp"), mydr.Item("docdescription"), mydr.Item("docnumber"))
                        myitems.Add(myi)
                    End While
                    mydr.Close()
                    Return myitems
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If mycm.Connection IsNot Nothing Then mycm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Uses the same mapping as the docid lookup but takes the master id as an argument. It returns
    ''' every document of that master and ignores this instance's properties.
    ''' </summary>
    Public Function selectmasterdocument(ByVal pmasterid As Integer) As ArrayList
        Dim mycm As New MySqlCommand
        Try
            If connect() Then
                With mycm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from documentsmaster where masterid = @masterid"
                    .Parameters.AddWithValue("@masterid", pmasterid)
                    Dim mydr As MySqlDataReader = .ExecuteReader
                    Dim myitems As ArrayList = New ArrayList()
                    Dim myi As New masterdocument
                    While mydr.Read
                        myi = New masterdocument(mydr.Item("docid"), mydr.Item("doctype"), mydr.Item("docname"), mydr.Item("lastindex"), New OceanMaster(mydr.Item("masterid"), DateTime.MinValue, "", 0, "", "", DateTime.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, DateTime.MinValue, "", "", Nothing, "", Nothing, Nothing, DateTime.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), mydr.Item("docdate"), New User(mydr.Item("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), mydr.Item("docstamp"), mydr.Item("docdescription"), mydr.Item("docnumber"))
                        myitems.Add(myi)
                    End While
                    mydr.Close()
                    Return myitems
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If mycm.Connection IsNot Nothing Then mycm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Inserts through add_masterdocument and expects the procedure to return the new row as a
    ''' result set; SingleRow tells the reader only the first row is wanted. master and user must be
    ''' set because their ids are read here. If either is Nothing, the NullReferenceException ends
    ''' in the message box and Nothing is returned.
    ''' </summary>
    Public Function addmasterdocument() As ArrayList
        Dim mycm As New MySqlCommand
        Try
            If connect() Then
                With mycm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "add_masterdocument"
                    .Parameters.AddWithValue("pdocname", Me.docname)
                    .Parameters.AddWithValue("pdoctype", Me.doctype)
                    .Parameters.AddWithValue("plastindex", Me.lastindex)
                    .Parameters.AddWithValue("pmasterid", Me.master.oceanmasterid)
                    .Parameters.AddWithValue("pdocdate", Me.docdate)
                    .Parameters.AddWithValue("puserid", Me.user.userid)
                    .Parameters.AddWithValue("pdocdescription", Me.docdescription)
                    .Parameters.AddWithValue("pdocnumber", Me.docnumber)
                    Dim mydr As MySqlDataReader = .ExecuteReader(CommandBehavior.SingleRow)
                    Dim myitems As ArrayList = New ArrayList()
                    Dim myi As New masterdocument
                    While mydr.Read
                        ' The returned row must contain docid, doctype, docname, lastindex,
                        ' oceanmasterid, docdate, userid and docstamp. Here the master id column
                        ' is named oceanmasterid, not masterid as in the select queries.
                        ' docdescription and docnumber are not read, so the returned instance
                        ' carries empty strings for them.
                        myi = New masterdocument(mydr.Item("docid"), mydr.Item("doctype"), mydr.Item("docname"), mydr.Item("lastindex"), New OceanMaster(mydr.Item("oceanmasterid"), DateTime.MinValue, "", 0, "", "", DateTime.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, DateTime.MinValue, "", "", Nothing, "", Nothing, Nothing, DateTime.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), mydr.Item("docdate"), New User(mydr.Item("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), mydr.Item("docstamp"))
                        myitems.Add(myi)
                    End While
                    mydr.Close()
                    Return myitems
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mycm.Connection IsNot Nothing Then mycm.Connection.Close()
            mycm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Updates the row named by docid through editmasterdocument, sending the master and user ids
    ''' along with the name, type, date, description and number. Exceptions return False without any
    ''' message, so callers must report the failure themselves.
    ''' </summary>
    Public Function editmasterdocument() As Boolean
        Dim mycm As New MySqlCommand
        Try
            If connect() Then
                With mycm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editmasterdocument"
                    .Parameters.AddWithValue("pdocid", docid)
                    .Parameters.AddWithValue("pdocname", Me.docname)
                    .Parameters.AddWithValue("pdoctype", Me.doctype)
                    .Parameters.AddWithValue("pmasterid", Me.master.oceanmasterid)
                    .Parameters.AddWithValue("pdocdate", Me.docdate)
                    .Parameters.AddWithValue("puserid", Me.user.userid)
                    .Parameters.AddWithValue("pdocdescription", Me.docdescription)
                    .Parameters.AddWithValue("pdocnumber", Me.docnumber)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If mycm.Connection IsNot Nothing Then mycm.Connection.Close()
            mycm.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Removes the row named by docid through deletemasterdocument. Returns 1 once the call runs,
    ''' and 0 after a shown error or when connect() is False.
    ''' </summary>
    Public Function delete() As Integer
        Dim mycm As New MySqlCommand
        Try
            If connect() Then
                With mycm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletemasterdocument"
                    .Parameters.AddWithValue("pdocid", Me.docid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            Return 0
        Finally
            If mycm.Connection IsNot Nothing Then mycm.Connection.Close()
            mycm.Dispose()
        End Try
        Return 0
    End Function
End Class
