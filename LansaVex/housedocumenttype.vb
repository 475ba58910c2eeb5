' Holds one house document type (an id and an uppercase name) and reads and writes it in MySQL.
' Add, edit and delete go through stored procedures, while listing and searching use SQL text. The
' search turns each word of its input into a parameterised LIKE condition on documentname and
' joins them with OR. Each method runs only when connect() returns True, sets the command's
' Connection to _cn, and closes that connection in Finally. Errors are shown with MsgBox while the
' method returns False, 0 or Nothing.
Imports MySql.Data.MySqlClient
Imports System.Globalization

<Serializable()>
Public Class Housedocumenttype
    ''' <summary>
    ''' Edit and delete send this key. It stays 0 on a new instance, because addHousedocumenttype
    ''' does not read the new id back.
    ''' </summary>
    Private _Housedocumenttypeid As Integer
    Public Property Housedocumenttypeid() As Integer
        Get
            Return _Housedocumenttypeid
        End Get
        Set(ByVal value As Integer)
            _Housedocumenttypeid = value
        End Set
    End Property
    ''' <summary>
    ''' Uppercased on set and again on get, so "Title deed" is stored and read as "TITLE DEED".
    ''' Setting Nothing throws at ToUpper.
    ''' </summary>
    Private _name As String
    Public Property name() As String
        Get
            Return _name.ToUpper
        End Get
        Set(ByVal value As String)
            _name = value.ToUpper
        End Set
    End Property

    ''' <summary>
    ''' Assigns through the properties rather than the fields, so the name is uppercased and a
    ''' default-built instance holds "" instead of Nothing.
    ''' </summary>
    Public Sub New(
                   Optional ByVal pHousedocumenttypeid As Integer = 0,
                   Optional ByVal pname As String = ""
                   )
        Housedocumenttypeid = pHousedocumenttypeid
        name = pname
    End Sub


    ''' <summary>
    ''' Sends only the uppercased name to addHousedocumenttype. Housedocumenttypeid is left
    ''' unchanged.
    ''' </summary>
    Public Function addHousedocumenttype() As Boolean
        Dim cmd As New MySqlCommand
        Dim ti As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addHousedocumenttype"
                    .Parameters.AddWithValue("pname", name)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() is not True.
        Return False
    End Function


    ''' <summary>
    ''' Returns the matching types in whatever order the query yields, since there is no ORDER BY.
    ''' It returns Nothing after a caught exception or when connect() is not True.
    ''' </summary>
    Public Function searchHousedocumenttype(sql As String) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    Dim s1 As String = ""
                    Dim s2 As String = ""
                    Dim ss As String = ""
                    ' Adding a column name here adds one more OR'd LIKE condition per word, each
                    ' with its own numbered parameter.
                    Dim fields() As String = New String() {"documentname"}
                    ' Extra spaces are dropped. Only a blank search leaves one empty word, whose
                    ' pattern "%%" matches every non-null name.
                    Dim mySql() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim n As Integer = 0
                    For Each si In mySql
                        ss = ss + s1
                        s2 = ""
                        For Each fld As String In fields
                            ' s2 joins fields within one word's group and s1 closes one group and
                            ' opens the next. Both start empty, so the first pass adds neither
                            ' separator.
                            ss = ss + s2 + fld + " like @p" + n.ToString()
                            ' The word goes in as a parameter value, not into the SQL text. A % or
                            ' _ typed by the user still acts as a LIKE wildcard.
                            .Parameters.AddWithValue("@p" + n.ToString(), "%" + si + "%")
                            n += 1
                            s2 = " or "
                        Next fld
                        s1 = ") or ("
                    Next si
                    ' For the input "land deed", this yields "select * from Housedocumenttypes
                    ' where ((documentname like @p0) or (documentname like @p1))" with @p0 =
                    ' "%land%" and @p1 = "%deed%".
                    ss = "select * from Housedocumenttypes where ((" + ss + "))"
                    .CommandText = ss
                    .CommandType = CommandType.Text
                    Dim arr As New ArrayList
                    Dim rsd As MySqlDataReader = .ExecuteReader
                    While rsd.Read
                        arr.Add(New Housedocumenttype(rsd("Housedocumenttypeid"), rsd("documentname")))
                    End While
                    rsd.Close()
                    Return arr
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached after a caught exception, because that Catch has no Return, or when connect() is
        ' not True.
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists every document type ordered by documentname. housedocumentreceived has a method of the
    ''' same name that runs the same query but wraps each type in a received entry.
    ''' </summary>
    Public Function selectHousedocumenttype() As ArrayList
        Dim cmd As New MySqlCommand
        Dim rsd As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from housedocumenttypes order by documentname asc"
                    rsd = .ExecuteReader
                    Dim arr As New ArrayList
                    While rsd.Read
                        Dim Housedocumenttype As New Housedocumenttype(rsd("Housedocumenttypeid"), rsd("documentname"))
                        arr.Add(Housedocumenttype)
                    End While
                    rsd.Close()
                    Return arr
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Updates the name of the row matching Housedocumenttypeid. The id must come from a select or
    ''' a search, since a new instance holds 0.
    ''' </summary>
    Public Function editHousedocumenttype() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editHousedocumenttype"
                    .Parameters.AddWithValue("pHousedocumenttypeid", Housedocumenttypeid)
                    .Parameters.AddWithValue("pname", name)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function


    ''' <summary>
    ''' Returns 1 once the procedure runs without error, whatever rows it touched. It returns 0
    ''' after a caught exception or when connect() is not True.
    ''' </summary>
    Public Function deleteHousedocumenttype() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteHousedocumenttype"
                    .Parameters.AddWithValue("pHousedocumenttypeid", Housedocumenttypeid)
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

End Class
