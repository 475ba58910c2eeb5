' Holds one reminder-type record (an id, an upper-cased name and a description) and maps it to
' MySQL. Add and edit pass the instance's fields to stored procedures, the search builds a
' parameterized LIKE query, two list methods read whole tables into ArrayLists of new instances,
' and delete removes a row by id. Each database method calls connect() first, uses the shared _cn
' connection and closes it in Finally, so the methods need no call order. A failure shows the
' exception message and returns False, Nothing or 0.
Imports MySql.Data.MySqlClient

<Serializable>
Public Class hr_remindertype
    ''' <summary>
    ''' Defaults to 0 through the constructor, and is the key that edit and delete send.
    ''' </summary>
    Private _hr_remindertypeid As Integer
    Public Property hr_remindertypeid() As Integer
        Get
            Return _hr_remindertypeid
        End Get
        Set(ByVal Value As Integer)
            _hr_remindertypeid = Value
        End Set
    End Property
    Private _name As String
    Private _hr_remindertypedescription As String
    Public Property hr_remindertypedescription() As String
        Get
            Return _hr_remindertypedescription
        End Get
        Set(ByVal Value As String)
            _hr_remindertypedescription = Value
        End Set
    End Property
    ''' <summary>
    ''' Upper-cases on both set and get, so any stored or returned name is upper case. Setting
    ''' Nothing throws, because ToUpper is called on the value.
    ''' </summary>
    Public Property Name() As String
        Get
            Return _name.ToUpper()
        End Get
        Set(ByVal Value As String)
            _name = Value.ToUpper()
        End Set
    End Property
    ''' <summary>
    ''' Assigns through the properties so that pname is upper-cased. The "" defaults mean New()
    ''' gives id 0 and empty strings, not Nothing.
    ''' </summary>
    Sub New(Optional ByVal phr_remindertypeid As Integer = 0, _
            Optional ByVal pname As String = "",
            Optional ByVal phr_remindertypedescription As String = "")
        hr_remindertypeid = phr_remindertypeid
        Name = pname
        hr_remindertypedescription = phr_remindertypedescription
    End Sub
    Function addhr_remindertype() As Boolean
        Dim cmd As New MySqlCommand
        Dim trnf As System.Globalization.TextInfo
        trnf = New System.Globalization.CultureInfo("en-US", False).TextInfo()
        Try
            ' When connect() returns False the block is skipped and the final Return False is
            ' reached. cmd.Connection then stays Nothing, so Finally has nothing to close.
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addreminderActivityType"
                    ' Only name and description are sent; the id is not passed to the procedure.
                    .Parameters.AddWithValue("pActivity", Name)
                    .Parameters.AddWithValue("pActivitydescription", hr_remindertypedescription)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally runs even after the Return inside Try, so the connection is closed after
            ' both success and failure.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    Function searchhr_remindertype(ByVal sql As String) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    Dim wordSep As String = ""
                    Dim orstmt As String = ""
                    Dim myselect As String = ""
                    ' Lists the columns each word is tested against. A second column would turn
                    ' each word's group into an OR across those columns.
                    Dim key() As String = {"name"}
                    Dim paramIndex As Integer = 0
                    ' Extra spaces are dropped. Only a blank search leaves an empty word, which
                    ' becomes %% and matches every non-null name.
                    For Each word As String In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        ' Empty before the first word; after that it closes the previous word's
                        ' group and opens the next.
                        myselect &= wordSep

                        orstmt = ""

                        For Each field As String In key
                            myselect &= orstmt
                            ' paramIndex keeps counting across all words and fields, so every
                            ' placeholder name is unique. The search text goes only into parameter
                            ' values, never into the SQL text.
                            myselect &= field & " like @p" & paramIndex
                            .Parameters.AddWithValue("@p" & paramIndex, "%" & word & "%")
                            paramIndex += 1
                            orstmt = " or "
                        Next

                        wordSep = ") or ("
                    Next

                    ' For "red box" this gives select * from hr_remindertypes where ((name like
                    ' @p0) or (name like @p1)), with @p0 = %red% and @p1 = %box%, so a row matches
                    ' if it contains any one of the words.
                    myselect = "select * from hr_remindertypes where ((" & myselect & "))"
                    .CommandText = myselect
                    .CommandType = CommandType.Text
                    Dim sh As hr_remindertype
                    Dim ah As New ArrayList
                    Dim r As MySqlDataReader = .ExecuteReader
                    While r.Read
                        ' Only id and name are read, so search results have an empty description.
                        ' A null name makes CStr throw, and the Catch then returns Nothing.
                        sh = New hr_remindertype(CInt(r("hr_remindertypeid")), CStr(r("name")), "")
                        ah.Add(sh)
                    End While
                    ' The reader is closed here, before Finally closes its connection.
                    r.Close()
                    Return ah
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    Function selecthr_remindertype() As ArrayList
        Dim cmd As New MySqlCommand
        Dim r As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from hractivities"
                    r = .ExecuteReader()
                    Dim h As hr_remindertype
                    Dim e As New ArrayList
                    While r.Read
                        ' Maps the activityid, activity and activitydescription columns onto id,
                        ' name and description; the Name setter upper-cases the activity text.
                        h = New hr_remindertype(CInt(r("activityid")), CStr(r("activity")), CStr(r("activitydescription")))
                        e.Add(h)
                    End While
                    r.Close()
                    Return e
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    Function selectDestinationhr_remindertype() As ArrayList
        Dim cmd As New MySqlCommand
        Dim r As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from transportdestination"

                    r = .ExecuteReader()
                    Dim h As hr_remindertype
                    Dim e As New ArrayList
                    While r.Read
                        ' Reuses this class for destination rows: id and name come from the
                        ' destination columns, and the description is left empty.
                        h = New hr_remindertype(CInt(r("transportdestinationID")), CStr(r("transportdestination")), "")
                        e.Add(h)
                    End While
                    r.Close()
                    Return e
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    Function edithr_remindertype() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editreminderActivityType"
                    ' Sends the instance's current id, so it must hold an existing key, for
                    ' example one taken from a search result, before editing.
                    .Parameters.AddWithValue("pActivityid", hr_remindertypeid)
                    .Parameters.AddWithValue("pActivity", Name)
                    .Parameters.AddWithValue("pActivitydescription", hr_remindertypedescription)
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
    Function deletehr_remindertype() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' The Integer id is concatenated as plain digits. The method returns 1 even
                    ' when no row matched, because the affected-row count is not checked.
                    .CommandText = "delete from fixedhr_remindertypes where hr_remindertypeid = " & hr_remindertypeid
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            ' Shows the message with an exclamation icon, then reports failure as 0.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function
End Class
