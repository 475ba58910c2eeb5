' Represents a memo type record and carries its own MySQL data access. Each instance holds an id,
' an upper-cased name, two memo texts, a user and an approval flag. The add, edit and delete
' methods send those values to stored procedures, while the select and search methods read rows
' back into new memotype instances collected in an ArrayList. Every database method follows one
' pattern: call connect(), bind a fresh command to the shared _cn, run it, then close that
' connection and dispose the command in Finally. Errors are shown in a message box rather than
' raised, so callers detect failure only from a returned False, Nothing or 0.
Imports System.Globalization
Imports MySql.Data.MySqlClient

<Serializable>
Public Class memotype

    Private _memotypeid As Integer
    Private _requestApproval As Boolean = False
    Public Property RequestApproval As Boolean
        Get
            Return _requestApproval
        End Get
        Set(value As Boolean)
            _requestApproval = value
        End Set
    End Property
    Public Property memotypeid As Integer
        Get
            Return _memotypeid
        End Get
        Set(value As Integer)
            _memotypeid = value
        End Set
    End Property
    Private _memoText As String
    Public Property memoText As String
        Get
            Return _memoText
        End Get
        Set(value As String)
            _memoText = value
        End Set
    End Property
    Private _memoText1 As String
    Public Property memoText1 As String
        Get
            Return _memoText1
        End Get
        Set(value As String)
            _memoText1 = value
        End Set
    End Property

    ''' <summary>
    ''' Upper-cased on set and again on get, so "Fuel" is held and returned as "FUEL". The
    ''' constructor always assigns it (default ""), so the getter has a string to work on.
    ''' </summary>
    Private _name As String
    Public Property Name As String
        Get
            Return _name.ToUpper
        End Get
        Set(value As String)
            _name = value.ToUpper
        End Set
    End Property
    ''' <summary>
    ''' The constructor does not assign this, but addmemotype reads User.userid, so a caller must
    ''' set User before adding.
    ''' </summary>
    Private _user As User
    Public Property User As User
        Get
            Return _user
        End Get
        Set(value As User)
            _user = value
        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional so the readers below can build objects from just an id and a
    ''' name; fields not passed keep their defaults.
    ''' </summary>
    Public Sub New(Optional pmemotypeid As Integer = 0, Optional pname As String = "", Optional pmemoText As String = "", Optional pmemoText1 As String = "", Optional pUser As User = Nothing, Optional pRequestApproval As Boolean = False)
        memotypeid = pmemotypeid
        Name = pname
        memoText1 = pmemoText1
        memoText = pmemoText
        RequestApproval = pRequestApproval
    End Sub
    ''' <summary>
    ''' Returns True once the stored procedure has run. If connect() returns False, or an exception
    ''' is caught and shown, the Nothing returned converts to False for a Boolean result.
    ''' </summary>
    Public Function addmemotype() As Boolean
        Dim sqlCommand As New MySqlCommand
        Dim ti As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With sqlCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addmemotype"
                    .Parameters.AddWithValue("pmemotype", Name)
                    .Parameters.AddWithValue("pmemoText", memoText)
                    .Parameters.AddWithValue("pmemoText1", memoText1)
                    ' Throws if User is still Nothing; the Catch then shows the message and the
                    ' method returns False.
                    .Parameters.AddWithValue("pUserID", User.userid)
                    .Parameters.AddWithValue("pRequestApproval", RequestApproval)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            ' Connection is only assigned after connect() succeeds, so when connecting fails the
            ' command is just disposed. Otherwise the shared _cn is closed after every call.
            If sqlCommand.Connection IsNot Nothing Then sqlCommand.Connection.Close()
            sqlCommand.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the memo types whose name contains any word of the search text, an empty list when
    ''' none match, or Nothing after an error or a failed connect().
    ''' </summary>
    Public Function searchmemotype(sql As String) As ArrayList
        Dim sqlCommand As New MySqlCommand
        Try
            If connect() Then
                With sqlCommand
                    .Connection = _cn
                    Dim s1 As String = ""
                    Dim s As String = ""
                    Dim sqlCommand1 As String = ""
                    ' With a single column the inner loop runs once per word, so paramIndex ends
                    ' equal to the number of words.
                    Dim cols As String() = {"memotype"}
                    ' Doubled, leading or trailing spaces are dropped. A blank search keeps one
                    ' empty word, which becomes "%%" and matches every name, so it lists all rows.
                    Dim SQLWords As String() = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim paramIndex As Integer = 0
                    For Each word In SQLWords
                        ' s1 is empty for the first word, so ") or (" is written only between
                        ' groups, never before the first.
                        sqlCommand1 += s1
                        s = ""
                        For Each col In cols
                            sqlCommand1 += s
                            ' Each word gets its own bracketed group of column tests, and the
                            ' groups are joined by OR. For "ab cd" the text is "select * from
                            ' memotypes where ((memotype like @p0) or (memotype like @p1))" with @p0 =
                            ' "%ab%" and @p1 = "%cd%".
                            sqlCommand1 += col & " like @p" & paramIndex
                            ' The word is bound as a parameter value rather than spliced into the
                            ' text, but any % or _ the user types still acts as a LIKE wildcard.
                            .Parameters.AddWithValue("@p" & paramIndex, "%" & word & "%")
                            paramIndex += 1
                            s = " or "
                        Next
                        s1 = ") or ("
                    Next
                    ' For the single word "ab" this yields "select * from memotypes where
                    ' ((memotype like @p0))" with @p0 = "%ab%".
                    sqlCommand1 = "select * from memotypes where ((" & sqlCommand1 & "))"
                    .CommandText = sqlCommand1
                    .CommandType = CommandType.Text
                    Dim otypes As New ArrayList
                    Dim dread As MySqlDataReader
                    dread = .ExecuteReader
                    While dread.Read
                        ' Only id and name are filled; memo texts stay "" and RequestApproval
                        ' False, so passing a search result to editmemotype would write those
                        ' empty values back.
                        Dim smemotype = New memotype(dread.Item("memotypeid"), dread.Item("memotype"))
                        otypes.Add(smemotype)
                    End While
                    dread.Close()
                    ' Returning from inside the Try still runs Finally, which closes the
                    ' connection after the reader has been closed.
                    Return otypes
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If sqlCommand.Connection IsNot Nothing Then sqlCommand.Connection.Close()
            sqlCommand.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Reads every memo type with all stored fields, giving objects complete enough to edit.
    ''' Returns Nothing after an error or a failed connect().
    ''' </summary>
    Public Function selectmemotype() As ArrayList
        Dim sqlCommand As New MySqlCommand
        Dim dread As MySqlDataReader
        Try
            If connect() Then
                With sqlCommand
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from memotypes"
                    dread = .ExecuteReader
                    Dim types As New ArrayList()
                    While dread.Read
                        ' The skipped argument is pUser, so User stays Nothing on these objects.
                        Dim mtype = New memotype(dread.Item("memotypeid"), dread.Item("memotype"), dread.Item("MemoText"), dread.Item("MemoText1"),, dread.Item("RequestApproval"))
                        types.Add(mtype)
                    End While
                    dread.Close()
                    Return types
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If sqlCommand.Connection IsNot Nothing Then sqlCommand.Connection.Close()
            sqlCommand.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same column-to-field mapping as selectmemotype, but the stored procedure picks the rows from
    ''' the department id passed as pDeptID.
    ''' </summary>
    Public Function selectmemotypeByDept(deptID As Integer) As ArrayList
        Dim sqlCommand As New MySqlCommand
        Dim dread As MySqlDataReader
        Try
            If connect() Then
                With sqlCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmemotypeByDept"
                    .Parameters.AddWithValue("pDeptID", deptID)
                    dread = .ExecuteReader
                    Dim types As New ArrayList()
                    While dread.Read
                        Dim mtype = New memotype(dread.Item("memotypeid"), dread.Item("memotype"), dread.Item("MemoText"), dread.Item("MemoText1"),, dread.Item("RequestApproval"))
                        types.Add(mtype)
                    End While
                    dread.Close()
                    Return types
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If sqlCommand.Connection IsNot Nothing Then sqlCommand.Connection.Close()
            sqlCommand.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Reuses memotype as a plain id/name pair for transport destinations: transportdestinationID
    ''' goes into memotypeid and transportdestination into Name.
    ''' </summary>
    Public Function selectDestinationmemotype() As ArrayList
        Dim sqlCommand As New MySqlCommand
        Dim dread As MySqlDataReader
        Try
            If connect() Then
                With sqlCommand
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from transportdestination"
                    dread = .ExecuteReader
                    Dim types As New ArrayList()
                    While dread.Read
                        ' The destination name passes through the Name setter, so it comes back
                        ' upper-cased.
                        Dim mtype = New memotype(dread.Item("transportdestinationID"), dread.Item("transportdestination"))

                        types.Add(mtype)
                    End While
                    dread.Close()
                    Return types
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If sqlCommand.Connection IsNot Nothing Then sqlCommand.Connection.Close()
            sqlCommand.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Updates the row identified by memotypeid, so that id must come from an existing record. User
    ''' is not sent, and the Boolean result follows the same rules as addmemotype.
    ''' </summary>
    Public Function editmemotype() As Boolean
        Dim sqlCommand As New MySqlCommand
        Try
            If connect() Then
                With sqlCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editmemotype"
                    .Parameters.AddWithValue("pmemotypeid", memotypeid)
                    .Parameters.AddWithValue("pmemotype", Name)
                    .Parameters.AddWithValue("pmemoText", memoText)
                    .Parameters.AddWithValue("pmemoText1", memoText1)
                    .Parameters.AddWithValue("pRequestApproval", RequestApproval)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If sqlCommand.Connection IsNot Nothing Then sqlCommand.Connection.Close()
            sqlCommand.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns 1 when the procedure runs. On an error or a failed connect() the Nothing returned
    ''' converts to 0 for an Integer result.
    ''' </summary>
    Public Function deletememotype() As Integer
        Dim sqlCommand As New MySqlCommand
        Try
            If connect() Then
                With sqlCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteMemoType"
                    .Parameters.AddWithValue("pmemotypeid", memotypeid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            ' Unlike the other methods, the error is shown with an exclamation icon and an empty
            ' title.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally
            If sqlCommand.Connection IsNot Nothing Then sqlCommand.Connection.Close()
            sqlCommand.Dispose()
        End Try
        Return Nothing
    End Function
End Class
