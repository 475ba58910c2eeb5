' Stores activity log entries, position classifications and pay grades in MySQL through instance
' methods that pass an object's own property values as command parameters. Callers set the
' properties first and then call add, edit or delete, while the list and search methods return an
' ArrayList of new instances built from each result row. Every database method acts only when
' connect() returns True. Its Finally block closes the command's connection whether the work
' succeeded or threw. positionclassification reuses one command per instance, while Logger and
' paygrade build and dispose a fresh command on each call, and most failures are shown with MsgBox
' and turned into a False, 0 or Nothing result.
Imports System.Globalization
Imports MySql.Data.MySqlClient



''' <summary>
''' Holds one activity record. Log sends Createdby, Activity, ActivityCategory, HostDescription and
''' CreatorId to the LogActivities stored procedure, so fill those properties before calling it.
''' </summary>
Public Class Logger
    Public Property Createdby As String
    Public Property ActivityCategory As String
    Public Property Activity As String
    Public Property ActivitydateTime As String
    Public Property HostDescription As String
    Public Property CreatorId As Integer

    ''' <summary>
    ''' Writes nothing and shows no message when connect() returns False, and any exception from the
    ''' call is shown with MsgBox instead of reaching the caller.
    ''' </summary>
    Public Sub Log()
        Dim cm As New MySqlCommand

        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "LogActivities"

                    .Parameters.AddWithValue("pCreatedby", Createdby)
                    .Parameters.AddWithValue("pActivity", Activity)
                    .Parameters.AddWithValue("pActivityCategory", ActivityCategory)
                    .Parameters.AddWithValue("pHostDescription", HostDescription)
                    .Parameters.AddWithValue("pCreatorID", CreatorId)
                    .ExecuteNonQuery()
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Connection is assigned only inside the If, so when connect() returns False it is
            ' still Nothing and this check skips Close.
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            ' The command is local to this call, so it is disposed here once its connection is
            ' closed.
            cm.Dispose()
        End Try
    End Sub

End Class
''' <summary>
''' Serializable record of a position classification id and name, with methods that write or read it
''' through the stored procedures and tables named in each method.
''' </summary>
<Serializable> Public Class positionclassification
    Dim _positionclassificationid As Integer
    Public Property positionclassificationid() As Integer
        Get
            Return _positionclassificationid
        End Get
        Set(ByVal Value As Integer)
            _positionclassificationid = Value
        End Set
    End Property

    Dim _positionclassificationname As String
    Public Property positionclassificationname() As String
        Get
            Return _positionclassificationname
        End Get
        Set(ByVal Value As String)
            _positionclassificationname = Value
        End Set
    End Property

    ''' <summary>
    ''' One command shared by every method of this instance and left out of serialization. Because
    ''' it keeps its parameters between calls, each parameterised method clears them before adding
    ''' its own.
    ''' </summary>
    <NonSerialized> Dim _cm As New MySqlCommand
    ''' <summary>
    ''' The defaults of 0 and "" give an empty record that add or search can be called on.
    ''' </summary>
    Public Sub New(Optional ppositionclassificationid As Integer = 0, Optional ppositionclassificationname As String = "")
        _positionclassificationid = ppositionclassificationid
        _positionclassificationname = ppositionclassificationname
    End Sub
    Public Function addpositionclassification() As Boolean
        Dim myTI As TextInfo = New CultureInfo("en-US", False).TextInfo

        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addpositionclassification"
                    ' Clearing matters because _cm is reused: without it, a second add on the same
                    ' instance would still carry the earlier parameter.
                    .Parameters.Clear()
                    .Parameters.AddWithValue("ppositionclassificationname", positionclassificationname)
                    .ExecuteNonQuery()
                    ' True is returned only after ExecuteNonQuery finishes without throwing, and
                    ' the Finally block still runs afterwards to close the connection.
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Builds a query that matches any space-separated word in sql against the name column, with
    ''' each word bound as its own parameter rather than pasted into the SQL. Any error is swallowed
    ''' and, like a failed connect(), yields Nothing instead of an empty list.
    ''' </summary>
    Public Function searchpositionclassification(ByVal sql As String) As ArrayList
        Try

            If connect() Then
                With _cm
                    .Connection = _cn

                    Dim j As String = ""
                    Dim k, swhere As String
                    ' An empty input still yields one empty word; extra spaces are dropped. The empty
                    ' word becomes "%%", which matches every non-null name.
                    Dim straString As String() = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim searchString As String = ""
                    Dim myStr As String() = {"positionclassificationname"}
                    Dim n As Integer = 0
                    .Parameters.Clear()
                    ' For sql = "chief clerk", the loop builds "positionclassificationname like
                    ' @s0) or (positionclassificationname like @s1" and binds @s0 = "%chief%" and
                    ' @s1 = "%clerk%". j is empty only before the first word, so no leading ") or
                    ' (" appears.
                    For Each s As String In straString
                        searchString = searchString + j
                        k = ""
                        ' myStr lists the columns to search. With more than one entry, k joins
                        ' that word's tests with " or ", and they all share the word's single
                        ' parameter.
                        For Each myStr1 As String In myStr
                            searchString = searchString + k
                            searchString = searchString + myStr1 + " like @s" & n
                            k = " or "
                        Next
                        .Parameters.AddWithValue("@s" & n, "%" + s + "%")
                        n += 1
                        j = ") or ("
                    Next
                    ' The outer double parentheses close the groups opened by j, giving "where
                    ' ((... like @s0) or (... like @s1))".
                    swhere = "select * from positionclassifications where ((" + searchString + "))"

                    .CommandText = swhere
                    .CommandType = CommandType.Text
                    Dim Results As New ArrayList
                    Dim Reader As MySqlDataReader
                    Reader = .ExecuteReader()
                    Do While Reader.Read
                        ' Each row becomes a new instance through the constructor, so the returned
                        ' objects carry id and name but have their own command.
                        Dim co As New positionclassification(Reader.Item("positionclassificationid"), Reader.Item("positionclassificationname"))

                        Results.Add(co)
                    Loop
                    Reader.Close()
                    Return Results
                End With
            End If
        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns every row of employeepositionclassifications as instances, or Nothing after a failed
    ''' connect() or an error shown by MsgBox.
    ''' </summary>
    Public Function selectpositionclassifications() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from employeepositionclassifications"
                    Dim Reader As MySqlDataReader = .ExecuteReader
                    Dim newrole As positionclassification
                    Dim ArrList As New ArrayList
                    Do While Reader.Read
                        newrole = New positionclassification(Reader.Item("positionclassificationid"), Reader.Item("positionclassificationname"))
                        ArrList.Add(newrole)
                    Loop
                    Reader.Close()
                    Return ArrList
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing

    End Function

    ''' <summary>
    ''' Updates the row whose id is positionclassificationid to the current name. True means the
    ''' call returned without an exception, not that a row matched.
    ''' </summary>
    Public Function editpositionclassification() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editpositionclassification"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("ppositionclassificationid", positionclassificationid)
                    .Parameters.AddWithValue("ppositionclassificationname", positionclassificationname)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Returns 1 once the stored procedure runs without throwing, and 0 after an error or when
    ''' connect() returns False.
    ''' </summary>
    Public Function deletepositionclassification() As Integer
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletepositionclassification"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("ppositionclassificationid", positionclassificationid)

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
''' <summary>
''' Serializable pay grade made of an id, a grade label and a salary. Each method creates and
''' disposes its own MySqlCommand, so no parameters carry over between calls.
''' </summary>
<Serializable> Public Class paygrade

    Dim _paygradeid As Integer
    Public Property paygradeid() As Integer
        Get
            Return _paygradeid
        End Get
        Set(ByVal Value As Integer)
            _paygradeid = Value
        End Set
    End Property
    Dim _salary As Decimal
    Public Property salary() As Decimal
        Get
            Return _salary
        End Get
        Set(ByVal Value As Decimal)
            _salary = Value
        End Set
    End Property
    Dim _PayGrade As String
    Public Property PayGrade() As String
        Get
            Return _PayGrade
        End Get
        Set(ByVal Value As String)
            _PayGrade = Value
        End Set
    End Property

    ''' <summary>
    ''' The argument order is id, grade, then salary, so a caller passing only id and salary must
    ''' name psalary, as searchpaygrade does.
    ''' </summary>
    Public Sub New(Optional ppaygradeid As Integer = 0, Optional pPayGrade As String = "", Optional ByVal psalary As Decimal = 0)
        paygradeid = ppaygradeid
        salary = psalary
        Me.PayGrade = pPayGrade
    End Sub

    Public Function addpaygrade() As String
        Dim cm As New MySqlCommand
        Dim myTI As TextInfo = New CultureInfo("en-US", False).TextInfo

        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addpaygrade"
                    ' Only salary and PayGrade are sent. The new row's id is not read back, so
                    ' paygradeid on this instance stays unchanged.
                    .Parameters.AddWithValue("ppaygradesalary", salary)
                    .Parameters.AddWithValue("pPayGrade", PayGrade)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Uses the same word splitting and OR-joined LIKE tests as searchpositionclassification, here
    ''' on the salary column of paygrades. Each word w is bound as "%w%", so "15" matches any salary
    ''' whose text contains 15, such as 1500 or 2150.
    ''' </summary>
    Public Function searchpaygrade(ByVal sql As String) As ArrayList
        Dim cm As New MySqlCommand

        Try

            If connect() Then
                With cm
                    .Connection = _cn

                    Dim j As String = ""
                    Dim k, Swhere As String
                    ' A fresh command starts with no parameters, so no Clear is needed before the
                    ' loop.
                    Dim straString As String() = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim searchString As String = ""
                    Dim myStr As String() = {"salary"}
                    Dim n As Integer = 0
                    For Each s As String In straString
                        searchString = searchString + j
                        k = ""
                        For Each myStr1 As String In myStr
                            searchString = searchString + k
                            searchString = searchString + myStr1 + " like @s" & n
                            k = " or "
                        Next
                        .Parameters.AddWithValue("@s" & n, "%" + s + "%")
                        n += 1
                        j = ") or ("
                    Next
                    Swhere = "select * from paygrades where ((" + searchString + "))"
                    .CommandText = Swhere
                    .CommandType = CommandType.Text
                    Dim Results As New ArrayList
                    Dim Reader As MySqlDataReader
                    Reader = .ExecuteReader()
                    Do While Reader.Read
                        ' Only id and salary are read, so PayGrade on the returned objects keeps
                        ' its default empty string.
                        Dim emp As New paygrade(Reader.Item("paygradeid"), psalary:=Reader.Item("salary"))

                        Results.Add(emp)
                    Loop
                    Reader.Close()
                    Return Results
                End With
            End If
        Catch ex As Exception
            ' Errors here are shown and then return Nothing, the same result as a failed
            ' connect().
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Reads paygradeid, PayGrade and paygradesalary from employeepaygrades. A missing column or a
    ''' value that won't convert throws, and the method then returns Nothing after showing the
    ''' message.
    ''' </summary>
    Public Function selectpaygrade() As ArrayList
        Dim cm As New MySqlCommand
        Dim Reader As MySqlDataReader
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from employeepaygrades"
                    Reader = .ExecuteReader
                    Dim newrole As paygrade
                    Dim ArrList As New ArrayList
                    Do While Reader.Read
                        newrole = New paygrade(Reader.Item("paygradeid"), Reader.Item("PayGrade"), Reader.Item("paygradesalary"))

                        ArrList.Add(newrole)
                    Loop
                    Reader.Close()
                    Return ArrList
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Sends id, salary and PayGrade to the editpaygrade procedure, so the row identified by
    ''' paygradeid takes on the current salary and label.
    ''' </summary>
    Public Function editpaygrade() As String
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editpaygrade"
                    .Parameters.AddWithValue("ppaygradeID", paygradeid)
                    .Parameters.AddWithValue("ppaygradesalary", salary)
                    .Parameters.AddWithValue("pPayGrade", PayGrade)

                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Deletes by putting paygradeid, an Integer, directly into the SQL text. Returns 1 when no
    ''' exception occurs and 0 otherwise.
    ''' </summary>
    Public Function deletepaygrade() As Integer
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "delete from employeepaygrade where paygradeid = " & paygradeid

                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return 0
    End Function
End Class
