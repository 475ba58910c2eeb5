' Maps rows of the containertypes table to containertype objects and writes them back. Each
' instance holds one row's four values. addcontainertype, editcontainertype and
' deletecontainertype send those current values to stored procedures, so the fields must be set
' before the call. The search and select methods read rows into new instances and turn null code
' and containertype columns into a single space. Most methods run a command on _cn after connect()
' returns True and close that connection in Finally, while selectcontainertype opens its own
' connection from GetConnectionString. Failures come back as False, 0 or Nothing instead of as
' exceptions.
Imports MySql.Data.MySqlClient
Imports System.Globalization
''' <summary>
''' One container type row: id, name, code and a third text value stored in column containertype and
''' exposed as containertype. Each instance carries its own database calls, which act on the current field
''' values.
''' </summary>
<Serializable()> _
Public Class containertype
    ''' <summary>
    ''' Row key. editcontainertype and deletecontainertype send it as pcontainertypeid, but
    ''' addcontainertype does not send it and never assigns it, so a new instance still holds its
    ''' old id, usually 0, after the insert.
    ''' </summary>
    Private _containertypeid As Integer
    Public Property containertypeid() As Integer
        Get
            Return _containertypeid
        End Get
        Set(ByVal c As Integer)
            _containertypeid = c
        End Set
    End Property

    ''' <summary>
    ''' The constructor defaults these fields to empty strings, so the ToUpper calls in
    ''' addcontainertype and editcontainertype only throw when a caller has set a value to Nothing.
    ''' </summary>
    Private _containertypename As String
    Private _containertypecode As String
    Private _containertype As String
    ''' <summary>
    ''' Display text that joins the name and the containertype value with one space. For name "Pallet" and containertype
    ''' "EUR" it gives "Pallet EUR". A row read with a null containertype holds a single space, so it shows
    ''' "Pallet" followed by two spaces.
    ''' </summary>
    Public ReadOnly Property container As String
        Get
            Return _containertypename + " " + _containertype
        End Get
    End Property
    Public Property containertypename() As String
        Get
            Return _containertypename
        End Get
        Set(ByVal c As String)
            _containertypename = c
        End Set
    End Property

    Public Property containertypecode() As String
        Get
            Return _containertypecode
        End Get
        Set(ByVal c As String)
            _containertypecode = c
        End Set
    End Property

    Public Property containertype() As String
        Get
            Return _containertype
        End Get
        Set(ByVal containertype As String)
            _containertype = containertype
        End Set
    End Property

    ''' <summary>
    ''' Every parameter is optional, so New containertype() gives id 0 and three empty strings. Each
    ''' read method passes all four column values here in the order id, name, code, containertype.
    ''' </summary>
    Public Sub New(Optional ByVal pcontainertypeid As Integer = 0, Optional ByVal pcontainertypename As String = "", Optional ByVal pcontainertypecode As String = "", Optional ByVal pcontainertype As String = "")
        _containertypeid = pcontainertypeid
        _containertypename = pcontainertypename
        _containertypecode = pcontainertypecode
        _containertype = pcontainertype
    End Sub

    ''' <summary>
    ''' Inserts the current values through the addcontainertype procedure. It returns True once the
    ''' call runs and False after showing the exception text in a message box. When connect()
    ''' returns False it skips the Try body and reaches the final False with no message.
    ''' </summary>
    Public Function addcontainertype() As Boolean


        Dim cn As New MySqlCommand
        Dim myTI As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cn
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addcontainertype"
                    .Parameters.AddWithValue("pcontainertypename", containertypename)
                    ' The containertype and code values are upper-cased before sending, while the name is
                    ' sent as typed. ToUpper on a value set to Nothing throws, and that exception
                    ' lands in the Catch below.
                    .Parameters.AddWithValue("pcontainertype", containertype.ToUpper)
                    .Parameters.AddWithValue("pcontainertypecode", containertypecode.ToUpper)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally also runs after the Return inside the Try, so every path closes the
            ' connection. The Nothing check covers the case where connect() returned False and
            ' Connection was never assigned.
            If cn.Connection IsNot Nothing Then cn.Connection.Close()
            cn.Dispose()
        End Try
        Return False

    End Function
    Public Function searchcontainertype(ByVal sql As String) As ArrayList
        Dim cn As New MySqlCommand
        Try
            If connect() Then
                With cn
                    .Connection = _cn
                    Dim or1 = ""
                    Dim sqlor As String = ""
                    Dim sqlAll As String = ""
                    ' Adding a column here adds another like test on the same @wN parameter,
                    ' joined by or inside that word's parentheses.
                    Dim SearchFields() As String = {"containertypename"}
                    '' Loop over the key words.
                    Dim WC As String
                    Dim SF As String
                    Dim WN As Integer = 0
                    ' Empty entries from extra spaces are dropped. Only an empty search keeps
                    ' one empty word, whose "%%" pattern matches every non-null name.
                    For Each WC In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        sqlAll = sqlAll + or1
                        sqlor = ""
                        '' Loop over the search fields.
                        For Each SF In SearchFields
                            sqlAll = sqlAll + sqlor + SF + " like @w" + WN.ToString
                            sqlor = " or "
                        Next SF
                        ' Words reach the query only as parameter values. The SQL text holds only
                        ' column and parameter names.
                        .Parameters.AddWithValue("@w" + WN.ToString, "%" + WC + "%")
                        WN = WN + 1
                        ' or1 is set after the first word, so the ") or (" separator appears only
                        ' between word groups, never before the first.
                        or1 = ") or ("
                    Next WC
                    sqlAll = "select * from containertypes where ((" + sqlAll + "))"
                    .CommandText = sqlAll
                    .CommandType = CommandType.Text

                    Dim containertype As containertype
                    Dim arrList As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    While dr.Read
                        ' Null code or containertype columns become a single space. Id and name must be
                        ' non-null, otherwise the conversion throws and the method returns
                        ' Nothing.
                        containertype = New containertype(CInt(dr("containertypeid")), CStr(dr("containertypename")), CStr(IIf(dr("containertypecode") Is DBNull.Value, " ", dr("containertypecode"))), CStr(IIf(dr("containertype") Is DBNull.Value, " ", dr("containertype"))))
                        arrList.Add(containertype)
                    End While
                    dr.Close()
                    Return arrList
                End With
            End If
        Catch ex As Exception

        Finally
            If cn.Connection IsNot Nothing Then cn.Connection.Close()
            cn.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs the same query build and row mapping as searchcontainertype but returns a typed List(Of
    ''' containertype). It also returns Nothing on failure.
    ''' </summary>
    Public Function searchcontainertype1(ByVal sql As String) As List(Of containertype)
        Dim cn As New MySqlCommand
        Try
            If connect() Then
                With cn
                    .Connection = _cn
                    Dim or1 = ""
                    Dim sqlor As String = ""
                    Dim sqlAll As String = ""
                    Dim SearchFields() As String = {"containertypename"}
                    '' Loop over the key words.
                    Dim WC As String
                    Dim SF As String
                    Dim WN As Integer = 0
                    For Each WC In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        sqlAll = sqlAll + or1
                        sqlor = ""
                        '' Loop over the search fields.
                        For Each SF In SearchFields
                            sqlAll = sqlAll + sqlor + SF + " like @w" + WN.ToString
                            sqlor = " or "
                        Next SF
                        .Parameters.AddWithValue("@w" + WN.ToString, "%" + WC + "%")
                        WN = WN + 1
                        or1 = ") or ("
                    Next WC
                    sqlAll = "select * from containertypes where ((" + sqlAll + "))"
                    .CommandText = sqlAll
                    .CommandType = CommandType.Text

                    Dim containertype As containertype
                    Dim arrList As New List(Of containertype)
                    Dim dr As MySqlDataReader = .ExecuteReader
                    While dr.Read
                        containertype = New containertype(CInt(dr("containertypeid")), CStr(dr("containertypename")), CStr(IIf(dr("containertypecode") Is DBNull.Value, " ", dr("containertypecode"))), CStr(IIf(dr("containertype") Is DBNull.Value, " ", dr("containertype"))))
                        arrList.Add(containertype)
                    End While
                    dr.Close()
                    Return arrList
                End With
            End If
        Catch ex As Exception

        Finally
            If cn.Connection IsNot Nothing Then cn.Connection.Close()
            cn.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Reads every row without connect() or _cn by opening its own connection from
    ''' GetConnectionString. The Using blocks close the reader, command and connection even when
    ''' reading throws. It returns an empty list for an empty table and Nothing on any exception.
    ''' </summary>
    Public Function selectcontainertype() As ArrayList
        Dim arrList As New ArrayList
        Dim strcn As String = GetConnectionString()

        Try

            Using mysqlcn As New MySqlConnection(strcn)
                mysqlcn.Open()

                Using cmd As New MySqlCommand("SELECT * FROM containertypes", mysqlcn)
                    cmd.CommandType = CommandType.Text
                    Using dr As MySqlDataReader = cmd.ExecuteReader()
                        While dr.Read
                            Dim containertype = New containertype(CInt(dr("containertypeid")), CStr(dr("containertypename")), CStr(IIf(dr("containertypecode") Is DBNull.Value, " ", dr("containertypecode"))), CStr(IIf(dr("containertype") Is DBNull.Value, " ", dr("containertype"))))
                            arrList.Add(containertype)

                        End While

                    End Using
                End Using
            End Using
            Return arrList
        Catch ex As Exception


            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Returns the rows whose containertypename equals NONE. The list is empty when no row matches,
    ''' and the method returns Nothing when connect() fails or the query throws.
    ''' </summary>
    Public Function selectcontainertypeNone() As ArrayList
        Dim sql As String
        Dim dr As MySqlDataReader
        Dim cn As New MySqlCommand
        Try
            If connect() Then
                With cn
                    .Connection = _cn

                    .CommandType = CommandType.Text
                    sql = "select * from containertypes where containertypename = 'NONE'"

                    .CommandText = sql


                    Dim containertype As containertype
                    dr = .ExecuteReader()
                    Dim arrList As New ArrayList


                    While dr.Read
                        containertype = New containertype(CInt(dr("containertypeid")), CStr(dr("containertypename")), CStr(IIf(dr("containertypecode") Is DBNull.Value, " ", dr("containertypecode"))), CStr(IIf(dr("containertype") Is DBNull.Value, " ", dr("containertype"))))
                        arrList.Add(containertype)


                    End While

                    dr.Close()
                    Return arrList
                End With
            End If
        Catch ex As Exception

        Finally
            If cn.Connection IsNot Nothing Then cn.Connection.Close()
            cn.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Unfiltered, unordered read of all rows through connect() and _cn. It gives the same result
    ''' shape as selectcontainertype.
    ''' </summary>
    Public Function selectcontainer() As ArrayList
        Dim dr As MySqlDataReader
        Dim cn As New MySqlCommand
        Try
            If connect() Then
                With cn
                    .Connection = _cn

                    .CommandType = CommandType.Text
                    .CommandText = "select * from containertypes"
                    Dim containertype As containertype
                    dr = .ExecuteReader()
                    Dim arrList As New ArrayList


                    While dr.Read
                        containertype = New containertype(CInt(dr("containertypeid")), CStr(dr("containertypename")), CStr(IIf(dr("containertypecode") Is DBNull.Value, " ", dr("containertypecode"))), CStr(IIf(dr("containertype") Is DBNull.Value, " ", dr("containertype"))))
                        arrList.Add(containertype)


                    End While

                    dr.Close()
                    Return arrList
                End With
            End If
        Catch ex As Exception

        Finally
            If cn.Connection IsNot Nothing Then cn.Connection.Close()
            cn.Dispose()
        End Try
        Return Nothing


    End Function
    ''' <summary>
    ''' Updates the row with the current id through the editcontainertype procedure and uppercases
    ''' containertype and code as addcontainertype does. Unlike addcontainertype, a failure returns
    ''' False without showing a message.
    ''' </summary>
    Public Function editcontainertype() As Boolean
        Dim cn As New MySqlCommand
        Try
            If connect() Then
                With cn
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editcontainertype"
                    .Parameters.AddWithValue("pcontainertypeid", containertypeid)
                    .Parameters.AddWithValue("pcontainertypename", containertypename)
                    .Parameters.AddWithValue("pcontainertype", containertype.ToUpper)
                    .Parameters.AddWithValue("pcontainertypecode", containertypecode.ToUpper)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cn.Connection IsNot Nothing Then cn.Connection.Close()
            cn.Dispose()
        End Try
        Return False

    End Function

    ''' <summary>
    ''' Returns 1 after the procedure runs and 0 after showing the error. When connect() returns
    ''' False the function ends without a Return, so VB yields the Integer default, 0.
    ''' </summary>
    Public Function deletecontainertype() As Integer
        Dim cn As New MySqlCommand
        Try
            If connect() Then
                With cn
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletecontainertype"
                    .Parameters.AddWithValue("pcontainertypeid", containertypeid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cn.Connection IsNot Nothing Then cn.Connection.Close()
            cn.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Only opening the reader is awaited, and the rows are then read with the synchronous Read.
    ''' The task result is the list, or Nothing when connect() fails or an exception is caught.
    ''' Finally closes the connection once the awaited work has finished.
    ''' </summary>
    Public Async Function selectcontainertypeAsync() As Task(Of List(Of containertype))
        Dim cn As New MySqlCommand
        Try
            If connect() Then
                With cn
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from containertypes"
                    Dim dr As MySqlDataReader = Await .ExecuteReaderAsync()

                    Dim containertypes As New List(Of containertype)
                    Dim containertype As containertype
                    While dr.Read
                        containertype = New containertype(CInt(dr("containertypeid")), CStr(dr("containertypename")), CStr(IIf(dr("containertypecode") Is DBNull.Value, " ", dr("containertypecode"))), CStr(IIf(dr("containertype") Is DBNull.Value, " ", dr("containertype"))))
                        containertypes.Add(containertype)
                    End While
                    dr.Close()
                    Return containertypes
                End With
            End If
        Catch ex As Exception

        Finally
            If cn.Connection IsNot Nothing Then cn.Connection.Close()
            cn.Dispose()
        End Try
        Return Nothing
    End Function
End Class
