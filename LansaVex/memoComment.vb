' Represents one comment attached to a memo and moves it to and from a MySQL database. Each
' database method opens through connect, runs one statement on the connection held in _cn, and
' closes that connection in its Finally block, so no connection stays open between calls. Add and
' edit read the Employee and memo properties, and loading reads memo, so those must be set first.
' Failures show a message box and come back as False, 0 or Nothing rather than as exceptions.
Imports MySql.Data.MySqlClient
Imports System.Globalization

<Serializable()>
Public Class memoComment
    Private _memoCommentid As Integer
    Private _Comment As String
    Private _Employee As employee
    Private _memo As memo
    Private _commentdate As Date

    Public Property CommentDate() As Date
        Get
            Return _commentdate
        End Get
        Set(ByVal value As Date)
            _commentdate = value
        End Set
    End Property
    Public Property memo() As memo
        Get
            Return _memo
        End Get
        Set(ByVal value As memo)
            _memo = value
        End Set
    End Property

    Public Property memoCommentid() As Integer
        Get
            Return _memoCommentid
        End Get
        Set(ByVal value As Integer)
            _memoCommentid = value
        End Set
    End Property
    Public Property Employee() As employee
        Get
            Return _Employee
        End Get
        Set(ByVal value As employee)
            _Employee = value
        End Set
    End Property
    Public Property Comment() As String
        Get
            ' Text is upper-cased both when stored and when read, so every comment, including ones
            ' loaded from the database, reaches callers and stored procedures in capitals.
            Return _Comment.ToUpper
        End Get
        Set(ByVal value As String)
            _Comment = value.ToUpper
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional, so a bare New gives id 0, an empty comment, no employee, no memo
    ''' and the default Date.
    ''' </summary>
    Public Sub New(Optional ByVal pmemoCommentid As Integer = 0, Optional ByVal pComment As String = "",
                   Optional pEmployee As employee = Nothing, Optional ByVal pmemo As memo = Nothing, Optional ByVal pCommentDate As Date = Nothing)
        memoCommentid = pmemoCommentid
        Comment = pComment
        Employee = pEmployee
        memo = pmemo
        CommentDate = pCommentDate
    End Sub
    ''' <summary>
    ''' Returns True only once ExecuteNonQuery completes; an exception, or connect coming back
    ''' false, leads to False. The id and CommentDate are not sent, so any id or date on the stored
    ''' row comes from the procedure.
    ''' </summary>
    Public Function addMemoComment() As Boolean
        Dim cmd As New MySqlCommand
        Dim TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addMemoComment"
                    .Parameters.AddWithValue("pComment", Comment)
                    ' Employee and memo must be set; if either is Nothing, this throws, the Catch
                    ' shows the message and the method returns False.
                    .Parameters.AddWithValue("pEmployeeID", Employee.employeeid)
                    .Parameters.AddWithValue("pmemoID", memo.MemoID)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally runs even after the Return True inside the With block, so the shared
            ' connection is always closed.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    Public Function searchMemoComment(ByVal sql As String) As ArrayList
        Dim cmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    Dim sqlconditions As String = ""
                    Dim andor As String = ""
                    Dim c As String = ""
                    Dim fields() As String = {"Comment"}
                    ' Extra spaces are dropped, so only a blank search gives an empty token. Its
                    ' pattern "%%" then matches every row.
                    Dim tokens() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim i As Integer = 0
                    For Each token As String In tokens
                        ' sqlconditions is empty for the first word and ") or (" afterwards, so
                        ' the joiner goes only between words, never before the first.
                        c &= sqlconditions
                        andor = ""
                        For Each field As String In fields
                            ' andor does the same across fields within one word; with only Comment
                            ' in fields it stays unused.
                            c &= andor & field & " like @p" & i
                            .Parameters.AddWithValue("@p" & i, "%" & token & "%")
                            i += 1
                            andor = " or "
                        Next
                        sqlconditions = ") or ("
                    Next
                    c = "select * from MemoComments where ((" & c & "))"
                    .CommandText = c
                    .CommandType = CommandType.Text
                    Dim A As New ArrayList
                    rdr = .ExecuteReader
                    Do While rdr.Read
                        ' Results carry only the id and the comment; Employee and memo are Nothing
                        ' and CommentDate is the default.
                        Dim m As New memoComment(rdr.Item("memoCommentid"), rdr.Item("Comment"), Nothing)
                        A.Add(m)
                    Loop
                    rdr.Close()
                    Return A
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
    ''' <summary>
    ''' Loads every comment for the memo set on this instance, so memo must be assigned before the
    ''' call.
    ''' </summary>
    Public Function SelectMemoComments() As ArrayList
        Dim cmd As New MySqlCommand
        Dim rdr As MySqlDataReader

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "LoadMemoComments"
                    .Parameters.AddWithValue("pmemoID", memo.MemoID)
                    rdr = .ExecuteReader
                    Dim A As New ArrayList
                    Do While rdr.Read
                        ' The procedure's columns differ from the table's: the id comes from
                        ' CommentID, and each row builds a partly filled employee from id and name
                        ' parts plus a memo holding only its id.
                        Dim cl As New memoComment(rdr.Item("CommentID"), rdr.Item("Comment"),
                                                  New employee(rdr.Item("EmployeeID"), rdr.Item("EmployeeName"), "", "", "", "", "", Nothing, Nothing, rdr.Item("employeeLastName"), "", "", "", "", "", "", "", rdr.Item("employeeMiddleName")),
                                                  New memo(rdr.Item("memoID")), rdr.Item("CommentDate"))
                        A.Add(cl)
                    Loop
                    rdr.Close()
                    Return A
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
    Public Function editMemoComment() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editMemoComment"
                    .Parameters.AddWithValue("pComment", Comment)
                    .Parameters.AddWithValue("pEmployeeID", Employee.employeeid)
                    .Parameters.AddWithValue("pmemoID", memo.MemoID)
                    .Parameters.AddWithValue("pCommentID", memoCommentid)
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
    ''' Returns 1 whenever the delete statement runs, even if no row had that id, and 0 on an
    ''' exception or when connect comes back false.
    ''' </summary>
    Public Function deleteMemoComment() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "delete from MemoComments where memoCommentid = " & memoCommentid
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
