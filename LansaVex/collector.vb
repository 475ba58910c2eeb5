' Holds one collector record (id, name, ID type, ID number and item id) and adds, searches, lists,
' updates and deletes collectors in a MySQL database. Add and edit title-case the three text
' values with a fixed en-US TextInfo before passing them to stored procedures. Search builds a
' parameterized LIKE query over four columns, and the list and search methods turn result rows
' into new collector objects in an ArrayList. Every database method runs only when connect()
' returns True, uses the shared connection _cn, and closes that connection in Finally.
Imports MySql.Data.MySqlClient

Public Class collector
    Private _collectorid As Integer
    Public Property collectorid() As Integer
        Get
            Return _collectorid
        End Get
        Set(value As Integer)
            _collectorid = value
        End Set
    End Property
    Private _collectorIDType As String
    Public Property collectorIDType() As String
        Get
            Return _collectorIDType
        End Get
        Set(value As String)
            _collectorIDType = value
        End Set
    End Property
    Private _collectorName As String
    Public Property collectorName() As String
        Get
            Return _collectorName
        End Get
        Set(value As String)
            _collectorName = value
        End Set
    End Property
    Private _collectorIDNumber As String
    Public Property collectorIDNumber() As String
        Get
            Return _collectorIDNumber
        End Get
        Set(value As String)
            _collectorIDNumber = value
        End Set
    End Property
    Private _itemID As Integer
    Public Property itemID() As Integer
        Get
            Return _itemID
        End Get
        Set(value As Integer)
            _itemID = value
        End Set
    End Property
    ''' <summary>
    ''' The order is id, name, ID type, ID number, item id, and the reading methods pass values in
    ''' that order. Unlike clientinvoiceterm, text is kept exactly as given, with no case change.
    ''' </summary>
    Public Sub New(Optional ByVal pcollectorid As Integer = 0, Optional ByVal pcollectorName As String = "", Optional ByVal pcollectorIDType As String = "", Optional ByVal pcollectorIDNumber As String = "", Optional ByVal pitemID As Integer = 0)

        collectorid = pcollectorid
        collectorName = pcollectorName
        collectorIDType = pcollectorIDType
        collectorIDNumber = pcollectorIDNumber
        itemID = pitemID
    End Sub
    ''' <summary>
    ''' A fixed culture with user overrides off makes title-casing the same on every machine.
    ''' ToTitleCase turns "john smith" into "John Smith" but leaves words that are entirely upper
    ''' case, such as "ABC", unchanged.
    ''' </summary>
    Private pcollectorName As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
    Private pcollectorIDType As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
    Private pcollectorIDNumber As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
    ''' <summary>
    ''' Returns True after the procedure runs, False with a message box on error, and False with no
    ''' message if connect() fails. The inserted row's id is not read back into collectorid.
    ''' </summary>
    Public Function addcollector() As Boolean
        Dim Sqlcomm As New MySqlCommand
        Try
            If connect() = True Then
                With Sqlcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addcollector"
                    .Parameters.AddWithValue("pcollectorName", pcollectorName.ToTitleCase(collectorName))
                    .Parameters.AddWithValue("pcollectorIDType", pcollectorIDType.ToTitleCase(collectorIDType))
                    ' Title-casing also applies to the ID number, so letters in it can change
                    ' case; for example, "ab12cd" becomes "Ab12cd".
                    .Parameters.AddWithValue("pcollectorIDNumber", pcollectorIDNumber.ToTitleCase(collectorIDNumber))
                    .Parameters.AddWithValue("pitemID", itemID)

                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If Sqlcomm.Connection IsNot Nothing Then Sqlcomm.Connection.Close()
            Sqlcomm.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Returns collectors in which any search word appears in the name, ID type, ID number or item
    ''' id column. Any failure returns Nothing, the same as when connect() fails.
    ''' </summary>
    Public Function searchcollector(ByVal sql As String) As ArrayList
        Dim Sqlcomm As New MySqlCommand
        Try
            If connect() = True Then
                With Sqlcomm
                    .Connection = _cn
                    Dim tot As String = "", ps As String = "", ss As String = ""
                    Dim fields() = {"collectorcollectorName", "collectorcollectorIDType", "collectorcollectorIDNumber", "collectoritemID"}
                    Dim n As Integer = 0
                    ' For "ann 12" the loop yields "(f1 like @k0 or ... f4 like @k0) or (f1 like
                    ' @k1 or ... f4 like @k1)". Extra spaces are dropped; only an empty search
                    ' string gives an empty keyword, bound as "%%", which matches every non-null
                    ' value.
                    For Each k In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        ss += tot : ps = ""
                        For Each s In fields
                            ss += ps : ss &= s & " like @k" & n : ps = " or "
                        Next
                        .Parameters.AddWithValue("@k" & n, "%" & k & "%")
                        n += 1
                        tot = ") or ("
                    Next
                    ' For a single word the WHERE clause becomes "((collectorcollectorName like
                    ' @k0 or ... collectoritemID like @k0))".
                    ss = "select * from collectors where ((" & ss & "))"
                    .CommandText = ss
                    .CommandType = CommandType.Text
                    Dim tn As New ArrayList, dr As MySqlDataReader
                    dr = .ExecuteReader
                    While dr.Read
                        ' Each collector is built from all five columns, so itemID is filled here,
                        ' unlike in selectcollector.
                        Dim t As New collector(dr("collectorid"), dr("collectorcollectorName"), dr("collectorcollectorIDType"), dr("collectorcollectorIDNumber"), dr("collectoritemID"))
                        tn.Add(t)
                    End While
                    dr.Close()
                    Return tn
                End With
            End If
        Catch ex As Exception

        Finally
            If Sqlcomm.Connection IsNot Nothing Then Sqlcomm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs the collectorcombo procedure with no parameters, so the result does not depend on this
    ''' instance's values. Rows use the same column names as the search, but itemID is not read and
    ''' stays 0.
    ''' </summary>
    Public Function selectcollector() As ArrayList
        Dim Sqlcomm As New MySqlCommand
        Try
            If connect() = True Then
                With Sqlcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "collectorcombo"
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim tn As New ArrayList
                    While dr.Read
                        Dim t As New collector(dr("collectorid"), dr("collectorcollectorName"), dr("collectorcollectorIDType"), dr("collectorcollectorIDNumber"))
                        tn.Add(t)
                    End While
                    dr.Close()
                    .Connection.Close()
                    Return tn
                End With
            End If
        Catch ex As Exception

        Finally
            If Sqlcomm.Connection IsNot Nothing Then Sqlcomm.Connection.Close()
            Sqlcomm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Updates the collector with this instance's collectorid, using the same title-casing as
    ''' addcollector so edited and new values are stored alike. An error shows a message and returns
    ''' False.
    ''' </summary>
    Public Function editcollector() As Boolean
        Dim Sqlcomm As New MySqlCommand
        Try
            If connect() = True Then
                With Sqlcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editcollector"
                    .Parameters.AddWithValue("pcollectorid", collectorid)
                    .Parameters.AddWithValue("pcollectorName", pcollectorName.ToTitleCase(collectorName))
                    .Parameters.AddWithValue("pcollectorIDType", pcollectorIDType.ToTitleCase(collectorIDType))
                    .Parameters.AddWithValue("pcollectorIDNumber", pcollectorIDNumber.ToTitleCase(collectorIDNumber))
                    .Parameters.AddWithValue("pitemID", itemID)

                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If Sqlcomm.Connection IsNot Nothing Then Sqlcomm.Connection.Close()
            Sqlcomm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Deletes the collector with this instance's collectorid and returns 1 on success, or 0 after
    ''' a general error.
    ''' </summary>
    Public Function deletecollector() As Integer
        Dim Sqlcomm As New MySqlCommand
        Try
            If connect() = True Then
                With Sqlcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletecollector"
                    .Parameters.AddWithValue("pcollectorid", collectorid)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return 1
                End With
            End If
        Catch ex As MySqlException
            ' MySqlException is caught before the general Exception handler, so MySQL errors are
            ' handled only here, and only this error number gets a message.
            If ex.Number = 1451 Then
                'This exception will be thrown when the foreign key constraint in the child is violated
                MsgBox("collector in use", vbCritical, "Cannot delete")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            Return 0
        Finally
            If Sqlcomm.Connection IsNot Nothing Then Sqlcomm.Connection.Close()
            Sqlcomm.Dispose()
        End Try
    End Function
End Class
