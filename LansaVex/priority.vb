' Holds one priority (ID and name) and adds, searches, lists, edits and deletes priorities in
' MySQL. Every method follows the same pattern: a new command per call, the shared connection _cn
' once connect() returns True, a message box and False, 0 or Nothing on error, and closing the
' connection plus disposing the command in Finally. Names are uppercased on every property read
' and write, so what is sent to the database and what callers see is upper case.
Imports MySql.Data.MySqlClient
Imports System.Net.Mail
<Serializable()> Public Class priority
    Private _priorityid As Integer
    Public Property priorityid() As Integer
        Get
            Return _priorityid
        End Get
        Set(ByVal value As Integer)
            _priorityid = value
        End Set
    End Property
    ''' <summary>
    ''' Both the getter and the setter uppercase, so _name may hold mixed case (the constructor
    ''' writes it directly) while name always returns upper case. For example, New priority(1,
    ''' "high").name is "HIGH". Neither side accepts Nothing, because ToUpper is called on the
    ''' value.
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
    ''' Writes the fields directly, bypassing the name setter. The getter still uppercases when the
    ''' value is read.
    ''' </summary>
    Sub New(Optional ppriorityid As Integer = 0, Optional pname As String = "")
        _priorityid = ppriorityid
        _name = pname
    End Sub
    ''' <summary>
    ''' Sends only name, already uppercased by the getter, so priorityid plays no part in the
    ''' insert. Returns True after the command runs, and False on a failed connect() or an error.
    ''' </summary>
    Public Function addpriority() As Boolean
        Dim lcommand As New MySqlCommand
        Dim titlecase As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Try
            If connect() = True Then
                With lcommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addpriority"
                    .Parameters.AddWithValue("pname", name)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If lcommand.Connection IsNot Nothing Then lcommand.Connection.Close()
            lcommand.Dispose()
        End Try
        Return False
    End Function
    Public Function searchpriority(ByVal sql As String) As ArrayList
        Dim lcommand As New MySqlCommand
        Try
            If connect() = True Then
                With lcommand
                    .Connection = _cn
                    Dim wordSep As String = ""
                    Dim ops As String = ""
                    Dim wherecondition As String = ""
                    Dim fieldscount As Integer = 0
                    Dim fields As String() = {"name"}
                    Dim searchwords As String() = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim wordindex As Integer = 0
                    For Each word In searchwords
                        wherecondition += wordSep
                        ops = ""
                        fieldscount = 0
                        For Each field In fields
                            wherecondition += ops + field + " like @word" + wordindex.ToString()
                            ops = " or "
                            fieldscount = fieldscount + 1
                        Next
                        .Parameters.AddWithValue("@word" + wordindex.ToString(), "%" + word + "%")
                        wordindex = wordindex + 1
                        ' Empty before the first word, so the condition opens with a test rather
                        ' than a joiner, and each later word's group is preceded by ") or (".
                        wordSep = ") or ("
                    Next
                    wherecondition = "select * from prioritys where ((" + wherecondition + "))"

                    .CommandText = wherecondition
                    .CommandType = CommandType.Text
                    Dim lstpriority As New ArrayList
                    Dim lreader As MySqlDataReader
                    lreader = .ExecuteReader
                    Do While lreader.Read
                        Dim priorityx As New priority(CInt(lreader("priorityid")), lreader("name"))
                        lstpriority.Add(priorityx)
                    Loop
                    lreader.Close()
                    Return lstpriority
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If lcommand.Connection IsNot Nothing Then lcommand.Connection.Close()
            lcommand.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Reads the selectpriorities procedure, whose rows carry the name in a priorityname column
    ''' rather than the name column used by the table search.
    ''' </summary>
    Public Function selectpriority() As ArrayList
        Dim lcommand As New MySqlCommand
        Try
            If connect() = True Then
                With lcommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpriorities"
                    Dim lreader As MySqlDataReader
                    lreader = .ExecuteReader
                    Dim hold As New ArrayList
                    Do While lreader.Read
                        Dim priorityx As New priority(CInt(lreader("priorityid")), lreader("priorityname"))
                        hold.Add(priorityx)
                    Loop
                    lreader.Close()
                    Return hold
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If lcommand.Connection IsNot Nothing Then lcommand.Connection.Close()
            lcommand.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Updates the name of the row with this priorityid. Returns True once the command completes,
    ''' regardless of how many rows it changed.
    ''' </summary>
    Public Function editpriority() As Boolean
        Dim lcommand As New MySqlCommand
        Try
            If connect() = True Then
                With lcommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editpriority"


                    .Parameters.AddWithValue("ppriorityid", priorityid)
                    .Parameters.AddWithValue("pname", name)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If lcommand.Connection IsNot Nothing Then lcommand.Connection.Close()
            lcommand.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Returns 1 after ExecuteNonQuery completes without checking its count, so 1 means the command
    ''' ran, not that a row with this priorityid was removed.
    ''' </summary>
    Public Function deletepriority() As Integer
        Dim lcommand As New MySqlCommand
        Try
            If connect() = True Then
                With lcommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletepriority"
                    .Parameters.AddWithValue("ppriorityid", priorityid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If lcommand.Connection IsNot Nothing Then lcommand.Connection.Close()
            lcommand.Dispose()
        End Try
        Return 0
    End Function

End Class
