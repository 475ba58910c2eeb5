' Links an employee to a deduction with an amount and a variation string, and reads and writes
' that link plus related loan and balance figures in MySQL. Every method needs employee set, and
' all but addMonthLoanDeduct, selectemployeededuction and EmpMonthlyLoanDeduction also need
' deduction set, because their ids become command parameters; a Nothing there throws inside Try
' and ends in the error path. Each method opens the shared connection with connect(), runs one
' stored procedure or query on _cn, and closes that connection in Finally. Writers return True or
' 1 on success and False or 0 otherwise. Readers return a list, or a Decimal taken from the last
' row read, and give Nothing or 0 on error without any message.
Imports System.Globalization
Imports MySql.Data.MySqlClient
<Serializable()> Public Class employeededuction
    Private _employee As employee
    Private _deduction As deduction
    Private _deductionamount As Decimal
    ''' <summary>
    ''' Free text sent as pvariation by the add and edit methods; instances built from read rows
    ''' leave it as "".
    ''' </summary>
    Private _deductionVariation As String

    Public Property employee As employee
        Get
            Return _employee
        End Get
        Set(value As employee)
            _employee = value
        End Set
    End Property
    Public Property deductionamount As Decimal
        Get
            Return _deductionamount
        End Get
        Set(value As Decimal)
            _deductionamount = value
        End Set
    End Property
    Public Property deduction As deduction
        Get
            Return _deduction
        End Get
        Set(value As deduction)
            _deduction = value
        End Set
    End Property

    Public Property deductionVariation As String
        Get
            Return _deductionVariation
        End Get
        Set(value As String)
            _deductionVariation = value
        End Set
    End Property

    ''' <summary>
    ''' pdeductionamount defaults to Nothing, which for Decimal is 0; employee and deduction stay
    ''' Nothing unless given, and most methods then fail when they read the ids.
    ''' </summary>
    Public Sub New(Optional pemployee As employee = Nothing, Optional pdeduction As deduction = Nothing,
                   Optional pdeductionamount As Decimal = Nothing, Optional pVariatin As String = "")
        MyBase.New()
        employee = pemployee
        deduction = pdeduction
        deductionamount = pdeductionamount
        deductionVariation = pVariatin
    End Sub

    ''' <summary>
    ''' Sends employee id, deduction id, amount and variation to addemployeedeductions; returns True
    ''' once the call completes without an exception, and False with a message otherwise.
    ''' </summary>
    Function addemployeededuction() As Boolean
        Dim cmd As New MySqlCommand
        Dim tInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addemployeedeductions"
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
                    .Parameters.AddWithValue("pdeductionid", deduction.deductionid)
                    .Parameters.AddWithValue("pdeductionamount", deductionamount)
                    .Parameters.AddWithValue("pvariation", deductionVariation)
                    .ExecuteNonQuery()

                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' cmd.Connection is still Nothing when connect() returned False, so the close only
            ' runs once a connection was assigned; otherwise the shared _cn is closed after each
            ' call.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Records a monthly loan deduction for the employee alone: only employeeid and deductionamount
    ''' are sent, so deduction may be Nothing here.
    ''' </summary>
    Function addMonthLoanDeduct() As Boolean
        Dim cmd As New MySqlCommand
        Dim tInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addmonthlyLoandeductions"
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
                    .Parameters.AddWithValue("pdeductionamount", deductionamount)
                    .ExecuteNonQuery()

                End With
                Return True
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
    ''' type is passed straight through as pType alongside both ids and the amount as pamount; the
    ''' method attaches no meaning to it.
    ''' </summary>
    Function addemployeedeductionOpenBalance(type As String) As Boolean
        Dim cmd As New MySqlCommand
        Dim tInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "payrollemployeedeductionOpenBalance"
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
                    .Parameters.AddWithValue("pdeductionid", deduction.deductionid)
                    .Parameters.AddWithValue("pamount", deductionamount)
                    .Parameters.AddWithValue("pType", type)
                    .ExecuteNonQuery()

                End With
                Return True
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
    ''' Returns one new instance per row, with employee and deduction each built from id and name;
    ''' deductionVariation stays "" because no variation column is read.
    ''' </summary>
    Function selectemployeededuction() As ArrayList
        Dim reader As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectemployeedeductions"
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
                    Dim dataList As New ArrayList
                    reader = .ExecuteReader()
                    Dim object1 As employeededuction
                    While reader.Read
                        ' A DBNull in any of these columns makes the conversion throw; the empty
                        ' Catch then swallows it and the method returns Nothing.
                        object1 = New employeededuction(New LansaVex.employee(CInt(reader("employeeid")), CStr(reader("employeename"))),
                                           New LansaVex.deduction(CInt(reader("deductionid")), CStr(reader("deductionname"))), CDec(reader("deductionamount")))
                        dataList.Add(object1)
                    End While
                    reader.Close()
                    Return dataList
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Runs the same selectEmployeeCumDeduction procedure as the balance method below, but builds
    ''' each employee from its id only, so these rows carry no employee name.
    ''' </summary>
    Function selectEmployeeCumDeductionDetails() As ArrayList
        Dim reader As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectEmployeeCumDeduction"
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
                    .Parameters.AddWithValue("pdeductionid", deduction.deductionid)

                    Dim dataList As New ArrayList
                    reader = .ExecuteReader()
                    Dim object1 As employeededuction
                    While reader.Read
                        object1 = New employeededuction(New LansaVex.employee(CInt(reader("employeeid"))),
                                           New LansaVex.deduction(CInt(reader("deductionid")), CStr(reader("deductionname"))), CDec(reader("deductionamount")))
                        dataList.Add(object1)
                    End While
                    reader.Close()
                    Return dataList
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Walks every row and keeps the last deductionBalance, so rows of 500 then 300 give 300; no
    ''' rows gives 0. The column value converts implicitly to Decimal.
    ''' </summary>
    Function selectEmployeeCumDeductionBalance() As Decimal
        Dim cmd As New MySqlCommand
        Dim reader As MySqlDataReader
        Dim balance As Decimal
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectEmployeeCumDeduction"
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
                    .Parameters.AddWithValue("pdeductionid", deduction.deductionid)
                    reader = .ExecuteReader
                    While reader.Read
                        balance = reader("deductionBalance")
                    End While
                    reader.Close()
                    Return balance
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Nothing converts to 0 for Decimal, so a failed connection or any exception also returns
        ' 0, the same as a zero balance.
        Return Nothing
    End Function

    ''' <summary>
    ''' Follows the same pattern as the balance method but calls selectEmployeeCumDeductionBF and
    ''' keeps the last amountdeducted value; no rows or an error both give 0.
    ''' </summary>
    Function selectEmployeeCumDeductionBalanceBF() As Decimal
        Dim cmd As New MySqlCommand
        Dim reader As MySqlDataReader
        Dim balance As Decimal
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectEmployeeCumDeductionBF"
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
                    .Parameters.AddWithValue("pdeductionid", deduction.deductionid)
                    reader = .ExecuteReader
                    While reader.Read
                        balance = reader("amountdeducted")
                    End While
                    reader.Close()
                    Return balance
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Uses a parameterized text query instead of a procedure; with several rows for one employee
    ''' the last MonthlyDeduct read wins, and no rows gives 0.
    ''' </summary>
    Function EmpMonthlyLoanDeduction() As Decimal
        Dim cmd As New MySqlCommand
        Dim reader As MySqlDataReader
        Dim MonthlyDeduct As Decimal
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select MonthlyDeduct from payroll_loanmonthlydeductions where employeeid = @employeeid"
                    .Parameters.AddWithValue("@employeeid", employee.employeeid)
                    reader = .ExecuteReader
                    While reader.Read
                        MonthlyDeduct = reader("MonthlyDeduct")
                    End While
                    reader.Close()
                    Return MonthlyDeduct
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Sends the same four values as the add method to editemployeededuction; unlike the other
    ''' writers it shows no message on an exception and just returns False.
    ''' </summary>
    Public Function editemployeededuction() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editemployeededuction"
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
                    .Parameters.AddWithValue("pdeductionid", deduction.deductionid)
                    .Parameters.AddWithValue("pdeductionamount", deductionamount)
                    .Parameters.AddWithValue("pvariation", deductionVariation)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Deletes by the employee and deduction id pair; returns 1 when the procedure ran, and 0 after
    ''' a connection failure or after an exception shown in a message box.
    ''' </summary>
    Function deleteemployeededuction() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteemployeededuction"
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
                    .Parameters.AddWithValue("pdeductionid", deduction.deductionid)
                    .ExecuteNonQuery()
                End With
                Return 1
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
