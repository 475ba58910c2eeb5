''' <summary>
''' Holds one task record (id, name and type) and reads and writes it in a MySQL database. Every
''' method follows the same steps: it goes on only if connect() returns True, runs a stored
''' procedure or SQL text on the shared _cn connection, and closes that connection in Finally. A
''' failure, whether from an exception (shown in a message box) or from connect() returning False,
''' gives back False, 0 or Nothing. addtask and edittask send this instance's name and TaskType;
''' edittask, CloseTask and deletetask use its taskid. The three query methods build new task
''' objects, so any instance, even one made with New task(), can call them.
''' </summary>
<Serializable()> Public Class task
    Dim _taskid As Integer
    Public Property taskid() As Integer
        Get
            Return _taskid
        End Get
        Set(value As Integer)
            _taskid = value
        End Set
    End Property
    Dim _name As String
    Public Property name() As String
        Get
            Return _name
        End Get
        Set(value As String)
            _name = value
        End Set
    End Property
    Dim _taskType As String
    Public Property TaskType() As String
        Get
            Return _taskType
        End Get
        Set(value As String)
            _taskType = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional, so New task() gives id 0 and an empty name and type. TaskType is
    ''' set through its property, and the others through their fields; the effect is the same
    ''' because the setter only assigns.
    ''' </summary>
    Sub New(Optional ptaskid As Integer = 0, Optional pname As String = "", Optional pTaskType As String = "")
        _taskid = ptaskid
        _name = pname
        TaskType = pTaskType
    End Sub
    ''' <summary>
    ''' Sends only name and TaskType. The id of the new row is not read back, so this instance's
    ''' taskid keeps whatever value it had before.
    ''' </summary>
    Public Function addtask() As Boolean
        Dim mycmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim cultureInfo As New Globalization.CultureInfo("en-US", False)
        Dim textInfo As Globalization.TextInfo = cultureInfo.TextInfo
        Try
            If connect() Then
                With mycmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addtask"
                    .Parameters.AddWithValue("ptaskname", name)
                    .Parameters.AddWithValue("ptaskType", TaskType)
                    .ExecuteNonQuery()
                    ' Returning inside Try still runs Finally, so the connection is closed before
                    ' the caller receives True.
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' The command holds the shared _cn, so every call leaves that connection closed and
            ' the next call depends on connect() again. Connection is Nothing only when connect()
            ' returned False.
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' The argument is search text, not a statement. It is split on single spaces into words, so
    ''' two spaces in a row give an empty word. That word becomes "%%" and matches every non-null
    ''' taskname. Returns Nothing on error or when connect() fails.
    ''' </summary>
    Public Function searchtask(sql As String) As ArrayList
        Dim mycmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With mycmd
                    .Connection = _cn
                    Dim or_Renamed As String = ""
                    Dim and_Renamed As String = ""
                    Dim mystr As String = ""
                    ' Each word gets one LIKE test per column named here. Adding a column widens
                    ' the search, and parameter numbers keep counting up across words and columns.
                    Dim fields() As String = New String() {"taskname"}
                    Dim myNames() As String = sql.Split(New [Char]() {" "c})
                    Dim paramIndex As Integer = 0

                    For Each tname In myNames
                        mystr += and_Renamed
                        or_Renamed = ""
                        For Each field As String In fields
                            mystr += or_Renamed
                            mystr = mystr & field & " like @p" & paramIndex
                            ' Wrapping the word in % makes this a substring match. A % or _ typed
                            ' inside the word still acts as a LIKE wildcard.
                            .Parameters.AddWithValue("@p" & paramIndex, "%" & tname & "%")
                            paramIndex += 1
                            or_Renamed = " or "
                        Next
                        ' Words are joined with OR, so a row matches if its name contains any one
                        ' word; "fix login" gives "select * from tasks where ((taskname like @p0) or
                        ' (taskname like @p1))" with @p0 = "%fix%" and @p1 = "%login%".
                        and_Renamed = ") or ("
                    Next
                    ' For one word, "fix", the text becomes "select * from tasks where ((taskname
                    ' like @p0))".
                    mystr = "select * from tasks" & " where (" & "(" & mystr & "))"
                    .CommandText = mystr
                    .CommandType = CommandType.Text

                    Dim tasks As New ArrayList
                    Dim myreader As MySql.Data.MySqlClient.MySqlDataReader
                    myreader = .ExecuteReader
                    While myreader.Read
                        ' Only taskid and taskname are read, so TaskType stays "". A NULL taskname
                        ' makes CType throw, and then the whole search returns Nothing instead of
                        ' a partial list.
                        Dim p As New task(CType(myreader!taskid, Integer), CType(myreader!taskname, String))
                        tasks.Add(p)
                    End While
                    myreader.Close()
                    Return tasks
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Loads every row and, unlike searchtask, also fills TaskType. A NULL in any of the three
    ''' columns fails the entire load.
    ''' </summary>
    Public Function selecttask() As ArrayList
        Dim mycmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim myreader As MySql.Data.MySqlClient.MySqlDataReader
        Try
            If connect() Then
                With mycmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from tasks"
                    myreader = .ExecuteReader
                    Dim tasks As New ArrayList
                    While myreader.Read
                        Dim p As New task(CType(myreader!taskid, Integer), CType(myreader!taskname, String), CType(myreader!taskType, String))
                        tasks.Add(p)
                    End While
                    myreader.Close()
                    Return tasks
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Passes currentDB to the procedure. Each TABLE_NAME it returns is carried in the TaskType of
    ''' a task with id 0 and an empty name, so callers must read table names from TaskType.
    ''' </summary>
    Public Function selectTrackingTables() As ArrayList
        Dim mycmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim myreader As MySql.Data.MySqlClient.MySqlDataReader
        Try
            If connect() Then
                With mycmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectTrackingTables"
                    .Parameters.AddWithValue("pDB", currentDB)

                    myreader = .ExecuteReader
                    Dim tasks As New ArrayList
                    While myreader.Read
                        Dim p As New task(0, "", CType(myreader!TABLE_NAME, String))
                        tasks.Add(p)
                    End While
                    myreader.Close()
                    Return tasks
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Sends the id together with the current name and TaskType, so all three properties should
    ''' hold the wanted values before this is called.
    ''' </summary>
    Public Function edittask() As Boolean

        Dim mycmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With mycmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "edittask"
                    .Parameters.AddWithValue("ptaskid", taskid)
                    .Parameters.AddWithValue("ptaskname", name)
                    .Parameters.AddWithValue("ptaskType", TaskType)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
        Return False
    End Function


    ''' <summary>
    ''' Only taskid is sent. The method returns True whenever the procedure runs without an
    ''' exception, whatever number of rows it affected.
    ''' </summary>
    Public Function CloseTask() As Boolean

        Dim mycmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With mycmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "CloseTask"
                    .Parameters.AddWithValue("ptaskid", taskid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Returns 1 or 0 instead of a Boolean. The row count from ExecuteNonQuery is ignored, so 1
    ''' comes back even when no row has this taskid.
    ''' </summary>
    Public Function deletetask() As Integer

        Dim mycmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With mycmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' The integer taskid is joined straight into the text. For taskid 7 the
                    ' command is "delete from tasks where taskid = 7".
                    .CommandText = "delete from tasks where taskid = " & taskid
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            ' This message box uses the exclamation icon and an empty title, unlike the other
            ' methods' plain MsgBox.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()
        End Try
        Return 0
    End Function

End Class
