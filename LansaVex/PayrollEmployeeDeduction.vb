' Links an employee to a deduction with an amount, and saves or loads that link through four MySQL
' stored procedures: add, select, edit and delete. Each method reads the current employee,
' deduction and deductionamount properties. It runs its command only after connect() returns True,
' binds the shared connection _cn, and closes that connection in Finally on success or failure.
' Objects built by the select method carry the employee and deduction ids that edit and delete
' send, so they can be passed straight to those calls.
Imports System.Globalization

<Serializable()> _
Public Class payrollemployeededuction
    Dim _employee As employee
    Dim _deduction As deduction
    Dim _deductionamount As Decimal

    Public Property employee() As employee
        Set(value As employee)
            _employee = value
        End Set
        Get
            Return _employee
        End Get
    End Property
    Public Property deductionamount() As Decimal
        Set(value As Decimal)
            _deductionamount = value
        End Set
        Get
            Return _deductionamount
        End Get
    End Property
    Public Property deduction() As deduction
        Set(value As deduction)
            _deduction = value
        End Set
        Get
            Return _deduction
        End Get
    End Property

    ''' <summary>
    ''' Every argument is optional, so employee and deduction may be Nothing; set both before
    ''' calling add, edit or delete, which read their ids.
    ''' </summary>
    Sub New(Optional pemployee As employee = Nothing, Optional pdeduction As deduction = Nothing, Optional pdeductionamount As Decimal = 0)
        _employee = pemployee
        _deduction = pdeduction
        _deductionamount = pdeductionamount
    End Sub

    ''' <summary>
    ''' Returns True only when the procedure ran without an exception. A failed connect() returns
    ''' False, and any exception shows its message in a box and then returns False.
    ''' </summary>
    Function addemployeededuction() As Boolean
        Dim comm As New MySql.Data.MySqlClient.MySqlCommand
        Dim textInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try

            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addemployeededuction"
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
                    .Parameters.AddWithValue("pdeductionid", deduction.deductionid)
                    .Parameters.AddWithValue("pdeductionamount", deductionamount)
                    .ExecuteNonQuery()
                    ' Return inside Try still runs Finally, so the connection is closed before the
                    ' caller receives True.
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' comm.Connection is the shared _cn, so this closes the shared connection after every
            ' call, including failed ones.
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Reads every row of selectemployeededuction into an ArrayList; each deduction carries only
    ''' its id, and each employee only its id and name. No rows give an empty list. A failed
    ''' connect() or any exception gives Nothing with no message; for example, a DBNull column makes
    ''' CInt, CStr or CDec throw.
    ''' </summary>
    Function selectemployeededuction() As ArrayList
        Dim comm As New MySql.Data.MySqlClient.MySqlCommand
        Dim reader As MySql.Data.MySqlClient.MySqlDataReader
        Dim alist As ArrayList
        Try

            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectemployeededuction"
                    reader = .ExecuteReader
                    alist = New ArrayList
                    Dim pyrd As payrollemployeededuction
                    While reader.Read
                        pyrd = New payrollemployeededuction(New employee(CInt(reader("employeeid")), CStr(reader("employeename"))), New deduction(CInt(reader("deductionid"))), CDec(reader("deductionamount")))
                        alist.Add(pyrd)
                    End While
                    reader.Close()
                    Return alist

                End With

            End If
        Catch ex As Exception
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Sends the same three values as the add method, to the editemployeededuction procedure.
    ''' </summary>
    Function editemployeededuction() As Boolean

        Dim comm As New MySql.Data.MySqlClient.MySqlCommand
        Try

            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editemployeededuction"
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
                    .Parameters.AddWithValue("pdeductionid", deduction.deductionid)
                    .Parameters.AddWithValue("pdeductionamount", deductionamount)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            ' Unlike add, an exception here returns False without showing a message.
            Return False
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        ' Return Nothing in a Boolean function yields False, so a failed connect() returns False.
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns 1 on success and 0 on a failed connect() or an exception, sending only the employee
    ''' and deduction ids.
    ''' </summary>
    Function deleteemployeededuction() As Integer


        Dim comm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteemployeededuction"
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
                    .Parameters.AddWithValue("pdeductionid", deduction.deductionid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        Return 0
    End Function
End Class
