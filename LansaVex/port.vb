' Holds one port record (id, name, code, city and country) and saves it to or reads it from MySQL.
' The add, edit, delete and merge methods call stored procedures on _cn once connect() succeeds.
' Add and edit pass name, code and city through en-US title casing. searchport builds a
' parameterised LIKE query from free text, and selectport and selectportList read the portcombo
' procedure. Each method closes the connection in Finally. The read methods return Nothing on any
' failure, and the write methods show most errors in a message box.
Imports System.Data.SqlClient
Imports System.Globalization
Imports MySql.Data.MySqlClient

<Serializable()>
Public Class port
    Private _portid As Integer
    Private _name As String
    Private _code As String
    Private _city As String
    Private _country As String
    ''' <summary>
    ''' These are en-US TextInfo helpers with user overrides off, so casing does not follow the
    ''' machine's regional settings. ToTitleCase capitalises each word's first letter and
    ''' lower-cases the rest, but leaves words that are entirely in capitals as they are: "new YORK
    ''' city" becomes "New YORK City". In the constructor, the parameter pname hides this field.
    ''' </summary>
    Dim pname As TextInfo = New CultureInfo("en-US", False).TextInfo
    Dim pcode As TextInfo = New CultureInfo("en-US", False).TextInfo
    Dim pcity As TextInfo = New CultureInfo("en-US", False).TextInfo

    Public Property portid() As Integer
        Get
            Return _portid
        End Get
        Set(ByVal Value As Integer)
            _portid = Value
        End Set
    End Property


    Public Property code() As String
        Get
            Return _code
        End Get
        Set(ByVal Value As String)
            _code = Value
        End Set
    End Property

    Public Property name() As String
        Get
            Return _name
        End Get
        Set(ByVal Value As String)
            _name = Value
        End Set
    End Property

    Public Property city() As String
        Get
            Return _city
        End Get
        Set(ByVal Value As String)
            _city = Value
        End Set
    End Property

    Public Property country() As String
        Get
            Return _country
        End Get
        Set(ByVal Value As String)
            _country = Value
        End Set
    End Property


    ''' <summary>
    ''' Every argument is optional, so New port() gives id 0 and empty strings; no casing is applied
    ''' here.
    ''' </summary>
    Public Sub New(Optional ByVal pportid As Integer = 0, Optional ByVal pname As String = "", Optional ByVal pcode As String = "", Optional ByVal pcity As String = "", Optional ByVal pcountry As String = "")
        _portid = pportid
        _name = pname
        _code = pcode
        _city = pcity
        _country = pcountry

    End Sub

    ''' <summary>
    ''' Inserts this port without passing portid. Returns True once ExecuteNonQuery completes, and
    ''' False after a message box or when connect() fails.
    ''' </summary>
    Function addport() As Boolean
        Dim _cmd As New MySqlCommand
        Try
            If connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addport"
                    ' For example, "lagos" is saved as "Lagos" and a code typed "ngLOS" as
                    ' "Nglos"; country is sent unchanged.
                    .Parameters.AddWithValue("pname", pname.ToTitleCase(name))
                    .Parameters.AddWithValue("pcode", pcode.ToTitleCase(code))
                    .Parameters.AddWithValue("pcity", pcity.ToTitleCase(city))
                    .Parameters.AddWithValue("pcountry", country)
                    .ExecuteNonQuery()
                    .Connection.Close()
                Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        Return False
    End Function


    ''' <summary>
    ''' Passes both ids to the mergeports procedure and returns True once it completes. If connect()
    ''' fails, no Return runs, so the function ends with its default value, False.
    ''' </summary>
    Function Mergeports(ByVal pKeepID As Integer, ByVal pDeleteID As Integer) As Boolean
        Dim _cmd As New MySqlCommand
        Try
            If connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "mergeports"
                    .Parameters.AddWithValue("pportToKeepID", pKeepID)
                    .Parameters.AddWithValue("pportToDeleteID", pDeleteID)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            _cmd.Parameters.Clear()
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
    End Function


    ''' <summary>
    ''' The argument is treated as search text, not as SQL. It is split on spaces and each word is
    ''' bound as a parameter, so the text never enters the command string. A row matches when any
    ''' word appears in any of the four columns.
    ''' </summary>
    Function searchport(ByVal sql As String) As ArrayList
        Dim _cmd As New MySqlCommand
        Try
            If connect() Then
                Dim _string, or_string, dyn_string As String
                With _cmd
                    .Connection = _cn
                    _string = ""
                    or_string = ""
                    dyn_string = ""
                    Dim cols() As String = {"portname", "portcode", "portcity", "portcountry"}
                    Dim wordIndex As Integer = 0
                    ' Doubled, leading or trailing spaces give no empty words. Only an empty input
                    ' gives one empty word, whose pattern "%%" matches every row with a non-null
                    ' value in any of the four columns.
                    For Each word In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        ' For input "lag ng" the query becomes "select * from ports where
                        ' ((portname like @word0 or … portcountry like @word0) or (portname like
                        ' @word1 or … portcountry like @word1))", with @word0 = "%lag%" and @word1
                        ' = "%ng%". _string is empty before the first word, so separators appear
                        ' only between groups.
                        dyn_string += _string

                        ' Reset for each word so the first column of every group gets no leading "
                        ' or ".
                        or_string = ""
                        For Each col In cols
                            dyn_string += or_string
                            dyn_string += col & " like @word" & wordIndex
                            or_string = " or "
                        Next
                        .Parameters.AddWithValue("@word" & wordIndex, "%" & word & "%")
                        wordIndex += 1
                        _string = ") or ("
                    Next


                    dyn_string = "select * from ports where ((" & dyn_string & "))"

                    .CommandText = dyn_string
                    .CommandType = CommandType.Text
                    Dim alist As ArrayList = New ArrayList
                    Dim dataReader As MySqlDataReader = .ExecuteReader

                    While dataReader.Read
                        ' A DBNull in any column fails the conversion into the typed constructor
                        ' arguments, and the empty Catch then turns the whole search into Nothing.
                        Dim selectRecord As port = New port(dataReader.Item("portid"), dataReader.Item("portname"), dataReader.Item("portcode"), dataReader.Item("portcity"), dataReader.Item("portcountry"))
                        alist.Add(selectRecord)
                    End While
                    dataReader.Close()
                    Return alist
                End With
            End If
        Catch ex As Exception
        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
        End Try
        ' Reached when connect() fails or an exception was swallowed; callers must test for
        ' Nothing.
        Return Nothing
    End Function
    ''' <summary>
    ''' Maps the portcombo rows to ports with country left empty, and returns Nothing on a failed
    ''' connect or on any error.
    ''' </summary>
    Function selectport() As ArrayList
        Dim _cmd As New MySqlCommand
        Dim dataReader As MySqlDataReader
        Try
            If connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "portcombo"
                    dataReader = .ExecuteReader
                    Dim alist As ArrayList = New ArrayList
                    While dataReader.Read
                        Dim selectRecord As port = New port(dataReader.Item("portid"), dataReader.Item("portname"), dataReader.Item("portcode"), dataReader.Item("portcity"), "")
                        alist.Add(selectRecord)
                    End While
                    dataReader.Close()
                    .Connection.Close()
                    Return alist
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
    ''' Uses the same procedure and row mapping as selectport, but returns a typed List(Of port).
    ''' </summary>
    Function selectportList() As List(Of port)
        Dim _cmd As New MySqlCommand
        Dim dataReader As MySqlDataReader
        Try
            If connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "portcombo"
                    dataReader = .ExecuteReader
                    Dim alist As List(Of port) = New List(Of port)
                    While dataReader.Read
                        Dim selectRecord As port = New port(dataReader.Item("portid"), dataReader.Item("portname"), dataReader.Item("portcode"), dataReader.Item("portcity"), "")
                        alist.Add(selectRecord)
                    End While
                    dataReader.Close()
                    .Connection.Close()
                    Return alist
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
    ''' Updates the row matching portid, casing name, code and city as addport does. Returns True on
    ''' success, and False after a message box or when connect() fails.
    ''' </summary>
    Function editport() As Boolean
        Dim _cmd As New MySqlCommand
        Try
            If connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editport"
                    .Parameters.AddWithValue("pportid", portid)
                    .Parameters.AddWithValue("pname", pname.ToTitleCase(name))
                    .Parameters.AddWithValue("pcode", pcode.ToTitleCase(code))
                    .Parameters.AddWithValue("pcity", pcity.ToTitleCase(city))
                    .Parameters.AddWithValue("pcountry", country)
                    .ExecuteNonQuery()
                    .Connection.Close()
                Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Returns 1 on success. MySQL error 1451, raised when rows still reference the port, shows
    ''' "Port in use". That case, and any other MySqlException (which shows nothing), falls through
    ''' to Return Nothing, which is 0 for an Integer. Any other exception shows its message and
    ''' returns 0.
    ''' </summary>
    Function deleteport() As Integer
        Dim _cmd As New MySqlCommand
        Try
            If connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteport"
                    .Parameters.AddWithValue("pportid", portid)
                    .ExecuteNonQuery()
                    .Connection.Close()
                Return 1
                End With
            End If
        Catch ex As MySqlException
            Select Case ex.Number
                Case 1451
                    MsgBox("Port in use", MsgBoxStyle.Critical, "Cannot delete")
            End Select
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        Return Nothing
    End Function
End Class
