' Models a department with an upper-cased name and an employee as its head, and reads and writes
' it in MySQL. Adding and editing pass the name and the head's id to stored procedures. Listing
' uses selectDepartments, whose rows also carry the head's name columns, and lookup by head uses
' selectDeptByHeadEmployee; search and delete send parameterised SQL text. Every method calls
' connect() first, works on the shared connection _cn and closes it in Finally. Failures show a
' message box and return False, Nothing or 0.
Imports MySql.Data.MySqlClient
Imports System.Globalization
<Serializable()>
Public Class dept
    Public Property deptid() As Integer
    Private _name As String

    ''' <summary>
    ''' Both get and set upper-case the value. The constructor writes _name directly, so "Sales" is
    ''' stored as given but still reads back as SALES.
    ''' </summary>
    Public Property name() As String
        Get
            Return _name.ToUpper()
        End Get

        Set(ByVal Value As String)
            _name = Value.ToUpper()
        End Set
    End Property
    Public Property DeptHead() As employee


    ''' <summary>
    ''' Leaving pDeptHead as Nothing is fine for reads. adddept and editdept, however, dereference
    ''' DeptHead, which then throws inside Try and makes them return False.
    ''' </summary>
    Sub New(Optional ByVal pdeptid As Integer = 0, Optional ByVal pname As String = "", Optional ByVal pDeptHead As employee = Nothing)
        _deptid = pdeptid
        _name = pname
        Me.DeptHead = pDeptHead
    End Sub

    ''' <summary>
    ''' The name sent is the upper-cased property value, so the procedure always receives capitals.
    ''' </summary>
    Function adddept() As Boolean
        Dim cmd As New MySqlCommand
        Dim _ti As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "adddept"
                    .Parameters.AddWithValue("pdeptname", name)
                    .Parameters.AddWithValue("pEmpID", DeptHead.employeeid)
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

    Function searchdept(ByVal sql As String) As ArrayList

        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    Dim OperatorText As String = ""
                    Dim bitsOperator As String = ""
                    Dim wholeSql As String = ""
                    Dim searchfields() As String = {"name"}
                    Dim words As String() = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim wordIndex As Integer = 0
                    For Each word In words
                        wholeSql = wholeSql + OperatorText
                        bitsOperator = ""
                        For Each searchfield In searchfields
                            wholeSql = wholeSql + bitsOperator
                            wholeSql = wholeSql + searchfield & " like @word" & wordIndex
                            bitsOperator = " or "
                        Next
                        .Parameters.AddWithValue("@word" & wordIndex, "%" + word + "%")
                        wordIndex += 1
                        OperatorText = ") or ("

                    Next

                    wholeSql = "select * from depts where ((" + wholeSql + "))"
                    .CommandText = wholeSql
                    .CommandType = CommandType.Text

                    Dim dataTable As New ArrayList
                    Dim reader As MySqlDataReader = .ExecuteReader

                    While reader.Read

                        ' Search results carry only id and name, and DeptHead stays Nothing.
                        Dim deptitem As New dept(reader("deptid"), reader("name"))
                        dataTable.Add(deptitem)

                    End While

                    reader.Close()

                    Return dataTable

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
    ''' Returns an untyped ArrayList. selectdeptList runs the same procedure with the same row
    ''' mapping but returns List(Of dept), so any mapping change has to be made in both.
    ''' </summary>
    Function selectdept() As ArrayList
        Dim cmd As New MySqlCommand
        Dim reader As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectDepartments"
                    reader = .ExecuteReader
                    Dim dataTable As New ArrayList
                    While reader.Read
                        ' The head is built from DeptHeadID and the three name columns, with empty
                        ' strings or Nothing for every other employee argument.
                        Dim deptitem As New dept(reader("deptid"), reader("deptname"), New employee(reader("DeptHeadID"), reader("employeename"), "", "", "", "", "", Nothing, Nothing, "", reader("employeeLastName"), reader("EmployeeMiddleName")))

                        dataTable.Add(deptitem)
                    End While
                    reader.Close()
                    Return dataTable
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

    Function selectdeptList() As List(Of dept)
        Dim cmd As New MySqlCommand
        Dim reader As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectDepartments"
                    reader = .ExecuteReader
                    Dim dataTable As New List(Of dept)
                    While reader.Read
                        Dim deptitem As New dept(reader("deptid"), reader("deptname"), New employee(reader("DeptHeadID"), reader("employeename"), "", "", "", "", "", Nothing, Nothing, "", reader("employeeLastName"), reader("EmployeeMiddleName")))

                        dataTable.Add(deptitem)
                    End While
                    reader.Close()
                    Return dataTable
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
    ''' Returns the department that selectDeptByHeadEmployee yields for the given employee and
    ''' department ids. It returns Nothing when no row comes back, connect() fails or an exception
    ''' is shown. If several rows come back, the loop overwrites department each time, so the last
    ''' row wins.
    ''' </summary>
    Function selectdeptByDeptHead(empID As Integer, deptID As Integer) As dept
        Dim cmd As New MySqlCommand
        Dim reader As MySqlDataReader
        Try
            ' This early Return still runs Finally, where cmd.Connection is Nothing, so nothing is
            ' closed.
            If Not connect() Then
                Return Nothing
            End If

            With cmd
                .Connection = _cn
                .CommandType = CommandType.StoredProcedure
                .CommandText = "selectDeptByHeadEmployee"
                .Parameters.AddWithValue("pEmployeeID", empID)
                .Parameters.AddWithValue("pDeptID", deptID)
                reader = .ExecuteReader
            End With

            Dim department As dept = Nothing
            While reader.Read

                ' The head built here carries only its id, not the name columns.
                department = New dept(reader("deptid"), reader("deptname"), New employee(reader("DeptHeadID")))
            End While
            reader.Close()
            Return department
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Rewrites the row keyed by deptid with the current name and head, so the object needs both an
    ''' existing id and a DeptHead.
    ''' </summary>
    Function editdept() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editdept"
                    .Parameters.AddWithValue("pdeptid", deptid)
                    .Parameters.AddWithValue("pdeptname", name)
                    .Parameters.AddWithValue("pEmpID", DeptHead.employeeid)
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
    ''' Returns 1 once the delete executes, even if no row matched, and 0 when connect() fails.
    ''' After an exception it also returns 0, because Nothing converts to 0 for an Integer.
    ''' </summary>
    Function deletedept() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "delete from payrolldepts where deptid = @deptid"
                    .Parameters.AddWithValue("@deptid", deptid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally

            ' Closes the shared _cn on every path, including the Return inside the With block.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function
End Class
