' Moves location-like rows between MySQL tables and a serializable object that carries an id, an
' upper-cased name and two flags. Every database method calls connect() and, only when that
' returns True, points a new command at _cn. Its Finally block then closes that connection and
' disposes the command, so each call opens and closes its own connection. Write methods send the
' instance's current property values. Read methods build one new instance per row into an
' ArrayList, or return Nothing when connect() fails or after the error message is shown.
Imports MySql.Data.MySqlClient
Imports System.Globalization
''' <summary>
''' One location row. The same type also holds rows from payrolllocations, the store list and
''' transportdestination.
''' </summary>
<Serializable()> Public Class location

    ''' <summary>
    ''' Key used by editlocation and deletelocation; addlocation does not send it, so any id the new
    ''' row gets is not copied back into this instance.
    ''' </summary>
    Private _locationid As Integer
    Property locationid() As Integer
        Get
            Return _locationid
        End Get
        Set(ByVal value As Integer)
            _locationid = value
        End Set
    End Property
    Private _name As String
    Property name() As String
        Get
            ' Name always reads back upper-cased, whether it came through the setter or the
            ' constructor. A Nothing value throws on get or set.
            Return _name.ToUpper
        End Get
        Set(ByVal value As String)
            _name = value.ToUpper
        End Set
    End Property
    ''' <summary>
    ''' Rows loaded by searchlocation or selectDestinationlocation leave both flags at this False
    ''' default.
    ''' </summary>
    Private _OutStation As Boolean = False
    Property OutStation() As Boolean
        Get
            Return _OutStation
        End Get
        Set(ByVal value As Boolean)
            _OutStation = value
        End Set
    End Property
    Private _Store As Boolean = False
    Property Store() As Boolean
        Get
            Return _Store
        End Get
        Set(ByVal value As Boolean)
            _Store = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional, so New location() gives id 0, an empty name and both flags
    ''' False.
    ''' </summary>
    Sub New(Optional ByVal plocationid As Integer = 0, Optional ByVal pname As String = "",
             Optional ByVal pOutStation As Boolean = False, Optional ByVal pStore As Boolean = False)
        _locationid = plocationid
        ' Assigned to the field, bypassing the setter, so the upper-casing happens only when the
        ' value is read.
        _name = pname
        OutStation = pOutStation
        Store = pStore
    End Sub
    Function addlocation() As Boolean
        Dim _cm As New MySqlCommand
        Dim _ti As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            ' When connect() returns False nothing inside runs and the method falls through to the
            ' final Return False.
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addlocation"
                    ' The name getter has already upper-cased this value.
                    .Parameters.AddWithValue("plocationname", name)
                    .Parameters.AddWithValue("pOutStation", OutStation)
                    .Parameters.AddWithValue("pStore", Store)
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
            ' Connection stays Nothing when connect() returned False, and this check skips the
            ' Close in that case.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return False
    End Function
    Function searchlocation(ByVal sql As String) As ArrayList
        Dim _cm As New MySqlCommand
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    ' secondoperand joins the clauses for different words with OR, and
                    ' thirdoperand joins the columns tested for one word.
                    Dim secondoperand As String = ""
                    Dim thirdoperand As String = ""
                    Dim sqlcommand As String = ""

                    ' Adding a column here ORs it into each word's group, and that column is
                    ' tested against the same @p parameter.
                    Dim tofind() As String = {"name"}
                    Dim paramindex As Integer = 0
                    ' Extra spaces are dropped. Only a blank search gives "%%", matching every row.
                    For Each sqlstring In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        sqlcommand &= secondoperand
                        thirdoperand = ""
                        For Each whereclause In tofind
                            sqlcommand &= thirdoperand & whereclause & " like @p" & paramindex
                            thirdoperand = " or "
                        Next
                        ' Words travel as parameter values, so only column names from tofind and
                        ' generated parameter names are concatenated into the SQL text.
                        .Parameters.AddWithValue("@p" & paramindex, "%" & sqlstring & "%")
                        paramindex += 1
                        secondoperand = ") or ("
                    Next
                    ' For sql "red  van" the loop yields "name like @p0) or (name like @p1",
                    ' giving "select * from locations where ((name like @p0) or (name like @p1))"
                    ' with @p0 = "%red%" and @p1 = "%van%".
                    sqlcommand = "select * from locations where ((" & sqlcommand & "))"
                    .CommandText = sqlcommand
                    .CommandType = CommandType.Text
                    Dim ar As New ArrayList
                    ' Unlike selectlocation, this reads the locations table and its name column.
                    Dim rd As MySqlDataReader = .ExecuteReader

                    Do While rd.Read
                        ' Only id and name are read, so OutStation and Store come back False
                        ' whatever the table holds.
                        Dim location As New location(rd.Item("locationid"), rd.Item("name"))
                        ar.Add(location)
                    Loop
                    ' If a row read throws, this Close is skipped, but Finally still closes the
                    ' connection.
                    rd.Close()
                    Return ar
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        ' Nothing here means either a failed connect() or a shown error, while a search with no
        ' matches returns an empty list. Callers must handle both.
        Return Nothing
    End Function
    ''' <summary>
    ''' Reads payrolllocations, where the name column is locationname rather than the name column
    ''' that search uses. Returns Nothing after showing any error.
    ''' </summary>
    Function selectlocation() As ArrayList
        Dim _cm As New MySqlCommand
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from payrolllocations"
                    Dim _rd As MySqlDataReader = .ExecuteReader
                    Dim _ar As New ArrayList
                    Do While _rd.Read
                        ' A row lacking any of these four columns makes Item throw. The Catch
                        ' shows the message and the method returns Nothing instead of a partial
                        ' list.
                        Dim location As New location(_rd.Item("locationid"),
                                                        _rd.Item("locationname"),
                                                        _rd.Item("OutStation"),
                                                        _rd.Item("Store"))
                        _ar.Add(location)
                    Loop
                    _rd.Close()
                    Return _ar
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' The procedure's rows need the same four columns that selectlocation reads.
    ''' </summary>
    Function selectStorelocations() As ArrayList
        Dim _cm As New MySqlCommand
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    ' The procedure is called with no parameters, so its own logic decides which
                    ' rows count as store locations.
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectStorelocations"
                    Dim _rd As MySqlDataReader = .ExecuteReader
                    Dim _ar As New ArrayList
                    Do While _rd.Read
                        Dim location As New location(_rd.Item("locationid"),
                                                     _rd.Item("locationname"),
                                                     _rd.Item("OutStation"),
                                                     _rd.Item("Store"))
                        _ar.Add(location)
                    Loop
                    _rd.Close()
                    Return _ar
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Maps transportdestination rows onto location. The ID goes into locationid and the
    ''' destination text into name, which reads back upper-cased. Both flags stay False.
    ''' </summary>
    Function selectDestinationlocation() As ArrayList
        Dim _cm As New MySqlCommand
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from transportdestination"
                    Dim _rd As MySqlDataReader = .ExecuteReader
                    Dim _ar As New ArrayList
                    Do While _rd.Read
                        ' transportdestination uses different column names, and only these two are
                        ' mapped.
                        Dim location As New location(_rd.Item("transportdestinationID"),
                                                 _rd.Item("transportdestination"))
                        _ar.Add(location)
                    Loop
                    _rd.Close()
                    Return _ar
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns True on success. Returns False when connect() fails or the procedure throws, after
    ''' showing the message.
    ''' </summary>
    Function editlocation() As Boolean
        Dim _cm As New MySqlCommand
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editlocation"
                    ' locationid picks the row to update. The other three values overwrite it,
                    ' with the name already upper-cased by its getter.
                    .Parameters.AddWithValue("plocationid", locationid)
                    .Parameters.AddWithValue("plocationname", name)
                    .Parameters.AddWithValue("pOutStation", OutStation)
                    .Parameters.AddWithValue("pStore", Store)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Deletes from payrolllocations, the table selectlocation lists. Returns 1 on success and 0
    ''' otherwise.
    ''' </summary>
    Function deletelocation() As Integer
        Dim _cm As New MySqlCommand
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' locationid is an Integer, so the concatenation adds only digits. The
                    ' affected-row count is ignored, so an id with no matching row still returns
                    ' 1.
                    .CommandText = "delete from payrolllocations where locationid = " & locationid
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            ' Unlike the other methods here, errors appear in an exclamation box with an empty
            ' title.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return 0
    End Function
End Class
