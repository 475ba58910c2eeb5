' Maps one user group to MySQL. The instance's fields feed the add, edit and delete stored
' procedures, and the search and select methods return ArrayLists of new usergroup objects built
' from result rows. Every database method first calls connect(), then points the shared command at
' _cn, runs it, and closes that connection in Finally. Add, edit and delete show the exception in
' a message box and report False or 0. Search and select swallow errors and return Nothing, so
' Nothing and an empty list mean different things to a caller.
Imports System.Data
Imports MySql.Data.MySqlClient
<Serializable()> _
Public Class usergroup
    Dim _usergroupid As String
    Dim _previlege As String
    ''' <summary>
    ''' One command object per instance is reused by every method, and each call overwrites its
    ''' connection, type and text, so calls on the same instance must not overlap.
    ''' </summary>
    Dim _cm As MySqlCommand = New MySqlCommand
    Public Property usergroupid() As String
        Get
            Return _usergroupid
        End Get
        Set(Value As String)
            _usergroupid = Value
        End Set
    End Property
    Public Property previlege() As String
        Get
            Return _previlege
        End Get
        Set(Value As String)
            _previlege = Value
        End Set
    End Property
    ''' <summary>
    ''' The Integer id goes into the String field by implicit conversion, so the default 0 is stored
    ''' as "0".
    ''' </summary>
    Public Sub New(Optional ByVal pusergroupid As Integer = 0, Optional ByVal pprevilege As String = "")
        _usergroupid = pusergroupid
        _previlege = pprevilege
    End Sub
    ''' <summary>
    ''' Returns True only after the procedure has run. A caught error returns False, and so does
    ''' connect() not succeeding, through the final Return.
    ''' </summary>
    Public Function addusergroup() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addusergroup"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pprevilege", previlege)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function
    Public Function searchusergroup(ByVal sql As String) As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn

                    Dim param As String = ""
                    Dim p1 As String = ""
                    Dim finalSql As String = ""

                    Dim parameters() As String = New String() {"name", "password", "fax"}
                    ' Extra spaces are dropped. Only a blank search keeps one empty word. Its
                    ' pattern "%%" matches every non-null value.
                    Dim t As String() = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim i As Integer = 0
                    .Parameters.Clear()
                    For Each s As String In t
                        ' param is empty before the first word and ") or (" after it, so groups
                        ' get separators only between them; p1 does the same for " or " between
                        ' columns.
                        finalSql = finalSql & param
                        p1 = ""
                        For Each p As String In parameters
                            finalSql = finalSql & p1
                            finalSql = finalSql & p + " like @s" & i
                            p1 = " or "
                        Next
                        ' The word goes in as a bound value with % wildcards on both sides, and i
                        ' keeps each placeholder name distinct.
                        .Parameters.AddWithValue("@s" & i, "%" & s & "%")
                        i = i + 1
                        param = ") or ("
                    Next

                    finalSql = "select * from usergroups where ((" & finalSql & "))"

                    .CommandText = finalSql
                    .CommandType = CommandType.Text

                    Dim ar As New ArrayList
                    Dim reader As MySqlDataReader
                    reader = .ExecuteReader
                    Dim my As usergroup
                    While reader.Read
                        my = New usergroup(reader("previlege"), "")
                        ar.Add(my)
                    End While
                    reader.Close()
                    Return ar
                End With
            End If
        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    Public Function selectusergroup() As ArrayList
        Try
            If connect() Then
                Dim reader As MySqlDataReader
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectusergroup"
                    reader = .ExecuteReader
                End With
                Dim collection As New ArrayList
                Dim my As usergroup
                While (reader.Read)
                    my = New usergroup(reader("previlege"), "")
                    collection.Add(my)
                End While
                reader.Close()
                Return collection
            End If
        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Sends the current usergroupid and previlege; if connect() fails, no Return is reached and
    ''' the Boolean default False results.
    ''' </summary>
    Public Function editusergroup() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editusergroup"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pusergroupid", usergroupid)
                    .Parameters.AddWithValue("pprevilege", previlege)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Yields 1 after the procedure runs, 0 after a caught error, and also 0, the Integer default,
    ''' when connect() fails.
    ''' </summary>
    Public Function deleteusergroup() As Integer
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteusergroup"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pusergroupid", usergroupid)
                    .ExecuteNonQuery()
                End With
                Return 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function
End Class
