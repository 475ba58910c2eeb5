' Holds a job position with its name and two clerk flags, and stores it in MySQL through stored
' procedures for add, list, edit and delete, plus a free-text search over the employeepositions
' table. Each database method creates its own MySqlCommand on _cn and runs it only when connect()
' returns True. It then closes the connection and disposes the command in Finally. Errors are
' shown in a message box and reported as False, 0 or Nothing.
Imports MySql.Data.MySqlClient

<Serializable()>
Public Class employeeposition
    Private _employeepositionid As Integer
    Private _employeeposition As String
    Private _DeliveryClerk As Boolean
    Private _ReleaseClerk As Boolean
    Public Property employeepositionid As Integer
        Get
            Return _employeepositionid
        End Get
        Set(value As Integer)
            _employeepositionid = value
        End Set
    End Property
    ''' <summary>
    ''' Upper-cased on both set and get, so the name must not be Nothing; the constructor defaults
    ''' it to an empty string.
    ''' </summary>
    Public Property Employeeposition As String
        Get
            Return _employeeposition.ToUpper
        End Get
        Set(value As String)
            _employeeposition = value.ToUpper
        End Set
    End Property
    Public Property DeliveryClerk As Boolean
        Get
            Return _DeliveryClerk
        End Get
        Set(value As Boolean)
            _DeliveryClerk = value
        End Set
    End Property
    Public Property ReleaseClerk As Boolean
        Get
            Return _ReleaseClerk
        End Get
        Set(value As Boolean)
            _ReleaseClerk = value
        End Set
    End Property
    ''' <summary>
    ''' Reader methods pass only the columns they have, leaving any missing flag False.
    ''' </summary>
    Sub New(Optional pemployeepositionid As Integer = 0, Optional pemployeepositionName As String = "", Optional pDeliveryClerk As Boolean = False, Optional pReleaseClerk As Boolean = False)
        employeepositionid = pemployeepositionid
        Employeeposition = pemployeepositionName
        DeliveryClerk = pDeliveryClerk
        ReleaseClerk = pReleaseClerk
    End Sub
    ''' <summary>
    ''' Sends name and both flags but no id, and nothing is read back, so employeepositionid stays
    ''' as it was. Returns True only after the command ran.
    ''' </summary>
    Public Function addemployeeposition() As Boolean
        ' The command is fresh for every call, so no parameters carry over and none need clearing.
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addemployeeposition"
                    .Parameters.AddWithValue("pemployeeposition", Employeeposition)
                    .Parameters.AddWithValue("pDeliveryClerk", DeliveryClerk)
                    .Parameters.AddWithValue("pReleaseClerk", ReleaseClerk)
                    .ExecuteNonQuery()
                End With
                Return True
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
    ''' Searches positions by name. Returns Nothing on failure and a possibly empty list otherwise.
    ''' </summary>
    Public Function searchemployeeposition(ByVal sql As String) As ArrayList
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    ' Each space-separated word becomes a group "employeepositionName like @pN"
                    ' and groups are joined by OR, so "sales lead" gives ((employeepositionName
                    ' like @p0) or (employeepositionName like @p1)) with "%sales%" and "%lead%".
                    ' Blank input becomes "%%" and matches every non-null name.
                    Dim lsql As String = "select * from employeepositions where ((" : Dim or1 As String = "" : Dim or2 As String = ""
                    Dim fields As String() = {"employeepositionName"}
                    Dim n As Integer = 0
                    For Each i As String In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        lsql += or1
                        or2 = ""
                        For Each field As String In fields
                            lsql += or2 : lsql += field & " like @p" & n : or2 = " or "
                        Next
                        .Parameters.AddWithValue("@p" & n, "%" & i & "%")
                        n += 1
                        or1 = ") or ("
                    Next
                    lsql += "))"
                    .CommandText = lsql : .CommandType = CommandType.Text
                    Dim al As New ArrayList
                    Dim re As MySqlDataReader = .ExecuteReader
                    Do While re.Read
                        ' Only id and name are read, so both clerk flags come back False whatever
                        ' the database holds.
                        Dim ld As New employeeposition(re.Item("employeepositionid"), re.Item("employeepositionName"))
                        al.Add(ld)
                    Loop
                    re.Close()
                    Return al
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
    ''' Lists all positions through selectemployeepositions. This result names the column
    ''' employeeposition rather than employeepositionName, and it includes both flags.
    ''' </summary>
    Public Function selectemployeeposition() As ArrayList
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectemployeepositions"
                    Dim re As MySqlDataReader = .ExecuteReader
                    Dim al As New ArrayList
                    Do While re.Read
                        Dim ld As New employeeposition(re.Item("employeepositionid"), re.Item("employeeposition"), re.Item("DeliveryClerk"), re.Item("ReleaseClerk"))
                        al.Add(ld)
                    Loop
                    re.Close()
                    Return al
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Overwrites the name and both flags of the row matching employeepositionid.
    ''' </summary>
    Public Function editemployeeposition() As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editemployeeposition"
                    .Parameters.AddWithValue("pemployeepositionid", employeepositionid)
                    .Parameters.AddWithValue("pemployeeposition", Employeeposition)
                    .Parameters.AddWithValue("pDeliveryClerk", DeliveryClerk)
                    .Parameters.AddWithValue("pReleaseClerk", ReleaseClerk)
                    .ExecuteNonQuery()
                End With
                Return True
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
    ''' Returns 1 after the delete runs, and 0 on an error or when connect() returns False.
    ''' </summary>
    Public Function deleteemployeeposition() As Integer
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteemployeeposition"
                    .Parameters.AddWithValue("pemployeepositionid", employeepositionid)
                    .ExecuteNonQuery()
                End With
                Return 1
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
