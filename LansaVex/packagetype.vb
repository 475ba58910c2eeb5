' Holds one package type (an id and a name) and runs its own database operations against the
' packagetypes table. Every method first calls connect() and continues only when it returns True,
' then points the instance's command at _cn, sets the command type and text, and closes the
' command's connection in Finally. Add, edit and delete call stored procedures with the current
' property values, so those properties must be set before the call. The read methods build a new
' packagetype for each row, and they return Nothing on an error or when connect() fails. Every
' method except searchpackagetypes shows errors in a message box instead of throwing them.
Imports MySql.Data.MySqlClient

<Serializable>
Public Class packagetype 
    Private _packagetypeid As Integer
    Private _packagetypename As String

    Public Property packagetypeid() As Integer
        Get
            Return _packagetypeid
        End Get
        Set(ByVal value As Integer)
            _packagetypeid = value
        End Set
    End Property
    Public Property packagetypename() As String
        Get
            Return _packagetypename
        End Get
        Set(ByVal value As String)
            _packagetypename = value
        End Set
    End Property

    ''' <summary>
    ''' Excluded from serialization, so only the id and name are serialized. Each instance reuses
    ''' this one command for all its methods, which is why each method resets its parameters, type
    ''' and text before running.
    ''' </summary>
    <NonSerialized> Dim _cm As New MySqlCommand()
    ''' <summary>
    ''' The defaults let a caller create an empty object and fill in the properties later. The read
    ''' methods pass both values from each row.
    ''' </summary>
    Sub New(Optional ByVal ppackagetypeid As Integer = 0, Optional ByVal ppackagetypename As String = "")
        _packagetypeid = ppackagetypeid
        _packagetypename = ppackagetypename
    End Sub


    'Insert records into database
    Function addpackagetype() As Boolean
        Dim ti As Globalization.TextInfo = New Globalization.CultureInfo("en-US", False).TextInfo
        Try
            ' When connect() returns False, no Return runs, so the function gives back the Boolean
            ' default, False.
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addpackagetype"
                    .Parameters.Clear()
                    ' Only the name is sent. The id that the procedure stores is not read back, so
                    ' packagetypeid stays at whatever it held before.
                    .Parameters.AddWithValue("ppackagetypename", packagetypename)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally runs even after the Return inside Try, so the connection is closed on
            ' success and on failure alike. The Nothing check covers a command that was never
            ' given a connection.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function

    Function searchpackagetype(sql As String) As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    ' Clearing removes parameters left over from an earlier call on this shared
                    ' command. The search words are bound as parameters and are never spliced into
                    ' the SQL text.
                    .Parameters.Clear()
                    Dim str As String = ""
                    Dim newstr2field As String = ""
                    Dim newstr1 As String = ""
                    Dim paramIndex As Integer = 0
                    Dim fields2Search() As String = {"packagetypename"}
                    ' Input that is empty or only spaces becomes a single empty word. Its pattern
                    ' "%%" matches every non-null name.
                    Dim strs() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))

                    ' Extra spaces are dropped. An empty search string produces an empty word whose
                    ' pattern "%%" matches every non-null name.
                    For Each newstr In strs
                        newstr1 &= str
                        ' Reset for each word, so " or " joins only the fields tried for that
                        ' word. With the single field listed here, it is never emitted.
                        newstr2field = ""
                        For Each field1 In fields2Search
                            newstr1 &= newstr2field
                            ' Example: "box crate" gives "packagetypename like @p0) or
                            ' (packagetypename like @p1", with @p0 = "%box%" and @p1 = "%crate%".
                            ' A row matches if any one word occurs in its name.
                            newstr1 &= field1 & " like @p" & paramIndex
                            .Parameters.AddWithValue("@p" & paramIndex, "%" & newstr & "%")
                            paramIndex += 1
                            newstr2field = " or "
                        Next
                        ' str starts empty, so the first word gets no leading separator, and each
                        ' later word is preceded by ") or (".
                        str = ") or ("
                    Next
                    ' The outer "((" and "))" close the groups that the ") or (" separators open.
                    newstr1 = "select * from packagetypes where ((" & newstr1 & "))"
                    .CommandText = newstr1
                    .CommandType = CommandType.Text
                    Dim arData As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Do While dr.Read
                        Dim kl As New packagetype(CType(dr("packagetypeid"), Integer), CType(dr("packagetypename"), String))
                        arData.Add(kl)
                    Loop
                    dr.Close()
                    Return arData
                End With
            End If
        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        ' Reached when connect() fails, or when any error (for example a null name that CType
        ' cannot convert) is swallowed by the empty Catch.
        Return Nothing
    End Function

    Function selectpackagetypes() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' No ORDER BY is given, so rows come back in whatever order the server returns
                    ' them.
                    .CommandText = "select * from packagetypes"
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    Dim arData As New ArrayList
                    Do While dr.Read
                        Dim kl As New packagetype(CType(dr("packagetypeid"), Integer), CType(dr("packagetypename"), String))
                        arData.Add(kl)
                    Loop
                    dr.Close()
                    Return arData
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    Function selectpackagetypesList() As List(Of packagetype)
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' Unlike selectpackagetypes, this returns a typed list sorted by name, which
                    ' suits binding to a list control.
                    .CommandText = "select * from packagetypes order by PackageTypeName asc"
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    Dim arData = New List(Of packagetype)
                    Do While dr.Read
                        Dim kl As New packagetype(CType(dr("packagetypeid"), Integer), CType(dr("packagetypename"), String))
                        arData.Add(kl)
                    Loop
                    dr.Close()
                    Return arData
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    Function selectpackagetypeNone() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' Exact match on the literal name NONE. The result is an empty ArrayList, not
                    ' Nothing, when no such row exists.
                    .CommandText = "select * from packagetypes where packagetypename = 'NONE'"
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    Dim arData As New ArrayList
                    Do While dr.Read
                        Dim kl As New packagetype(CType(dr("packagetypeid"), Integer), CType(dr("packagetypename"), String))
                        arData.Add(kl)
                    Loop
                    dr.Close()
                    Return arData
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    Function editpackagetype() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editpackagetype"
                    .Parameters.Clear()
                    ' The id selects the row to update, and the name is its new value. Both come
                    ' from the current properties.
                    .Parameters.AddWithValue("ppackagetypeid", packagetypeid)
                    .Parameters.AddWithValue("ppackagetypename", packagetypename)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        ' Reached only when connect() returns False.
        Return False
    End Function
    ''' <summary>
    ''' Reports 1 for success and 0 for an error or a failed connect, rather than returning a
    ''' Boolean.
    ''' </summary>
    Function deletepackagetype() As Integer
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletepackagetype"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("ppackagetypeid", packagetypeid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return 0
    End Function


    
End Class
