' Stores one employee's link to a contribution type, with the employee's amount, the employer's
' amount and a variation string, and moves such records to and from MySQL through stored
' procedures. Each database method reads the ids it sends from this instance's own properties, so
' callers set employee, and in most cases contribution_type, before calling. Every method has the
' same shape: call connect(), point a new command at the shared _cn connection, run one stored
' procedure, then close the connection and dispose the command in Finally. Writes report success
' as True or 1. Reads build new employeecontribution objects from rows and fill the fields they do
' not read with empty strings, Nothing or False.
Imports MySql.Data.MySqlClient
Imports System.Globalization
Imports MimeKit
Imports MailKit
Imports MailKit.Net.Smtp
''' <summary>
''' Serialization takes the referenced employee and contribution_type objects along with the
''' amounts, so those types must be serializable as well.
''' </summary>
<Serializable()>
Public Class employeecontribution
    Dim _employee As employee
    Public Property employee() As employee
        Get
            Return _employee
        End Get
        Set(ByVal Value As employee)
            _employee = Value
        End Set
    End Property
    Dim _contribution_type As contribution_type
    Dim _EmployeeAmount As Decimal
    Dim _employerAmount As Decimal
    Dim _contribution_typeVariation As String

    Public Property Employeramount() As Decimal
        Get
            Return _employerAmount
        End Get
        Set(ByVal Value As Decimal)
            _employerAmount = Value
        End Set
    End Property
    Public Property Employeeamount() As Decimal
        Get
            Return _EmployeeAmount
        End Get
        Set(ByVal Value As Decimal)
            _EmployeeAmount = Value
        End Set
    End Property

    Public Property contribution_type() As contribution_type
        Get
            Return _contribution_type
        End Get
        Set(ByVal Value As contribution_type)
            _contribution_type = Value
        End Set
    End Property
    Public Property contribution_typeVariation() As String
        Get
            Return _contribution_typeVariation
        End Get
        Set(ByVal Value As String)
            _contribution_typeVariation = Value
        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional, so New employeecontribution() gives an empty record with both
    ''' amounts 0, since Nothing for a Decimal is 0, and the variation set to "". The argument order
    ''' puts the employee amount before the variation and the employer amount last, and the read
    ''' methods below pass row values in that order.
    ''' </summary>
    Public Sub New(Optional ByVal pemployee As employee = Nothing,
        Optional ByVal pcontribution_type As contribution_type = Nothing,
        Optional ByVal pEmployeeAmount As Decimal = Nothing, Optional ByVal pVariatin As String = "", Optional ByVal pEmployerAmount As Decimal = Nothing)
        Me.employee = pemployee
        Me.contribution_type = pcontribution_type
        Me.Employeeamount = pEmployeeAmount
        Me.contribution_typeVariation = pVariatin
        Me.Employeramount = pEmployerAmount
    End Sub

    ''' <summary>
    ''' Inserts the record through addemployeecontributions with the employee id, the contribution
    ''' type ID, both amounts and the variation. If employee or contribution_type is Nothing,
    ''' reading its id throws inside the Try, so the user sees the message and gets False. Return
    ''' True inside the With still runs Finally, so the connection is closed on success too. When
    ''' connect() returns False the method skips to the final Return False with no message.
    ''' </summary>
    Public Function addemployeecontribution_type() As Boolean
        Dim cmd As New MySqlCommand
        Dim tInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addemployeecontributions"
                    .Parameters.AddWithValue("pemployeeid", Me.employee.employeeid)
                    .Parameters.AddWithValue("pcontributionid", Me.contribution_type.ID)
                    .Parameters.AddWithValue("pEmployeeAmount", Me.Employeeamount)
                    .Parameters.AddWithValue("pvariation", Me.contribution_typeVariation)
                    .Parameters.AddWithValue("pEmployerAmount", Me.Employeramount)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' If connect() failed, Connection was never assigned and is still Nothing, so this
            ' check avoids a second exception inside Finally.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Sends only the employee id and Employeeamount, so contribution_type may be Nothing here.
    ''' Failures are handled as in addemployeecontribution_type.
    ''' </summary>
    Public Function addMonthLoanDeduct() As Boolean
        Dim cmd As New MySqlCommand
        Dim tInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addmonthlyLoancontribution_types"
                    .Parameters.AddWithValue("pemployeeid", Me.employee.employeeid)
                    .Parameters.AddWithValue("pEmployeeAmount", Me.Employeeamount)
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
    ''' Records an opening balance through payrollemployeecontribution_typeOpenBalance. The amount
    ''' sent is Employeeamount, and the remaining values come from the arguments plus today's date.
    ''' The account and bank ids are Short, so callers must convert larger id types before calling.
    ''' </summary>
    Public Function addemployeecontribution_typeOpenBalance(ByVal vuserid As Short, ByVal type As String, ByVal DrAccountID As Short, ByVal DrAccountItemID As Short, ByVal CrAccountID As Short, ByVal CrAccountItemID As Short, ByVal vBankID As Short) As Boolean
        Dim cmd As New MySqlCommand
        Dim tInfo As TextInfo = New CultureInfo("en-US", False).TextInfo


        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "payrollemployeecontribution_typeOpenBalance"
                    .Parameters.AddWithValue("pemployeeid", Me.employee.employeeid)
                    .Parameters.AddWithValue("pcontributionid", Me.contribution_type.ID)
                    .Parameters.AddWithValue("pamount", Me.Employeeamount)
                    .Parameters.AddWithValue("pType", type)
                    .Parameters.AddWithValue("puserid", vuserid)
                    .Parameters.AddWithValue("pBankID", vBankID)
                    ' Now().Date drops the time part, so a call made at 15:40 sends that same
                    ' local date at 00:00:00.
                    .Parameters.AddWithValue("pDate", Now().Date)
                    .Parameters.AddWithValue("pcrAccItemID", CrAccountItemID)
                    .Parameters.AddWithValue("pcrAccID", CrAccountID)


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
    ''' Lists the contribution rows for Me.employee's id. Each row becomes a new instance whose
    ''' employee has only id, first name, last and middle name, a dept built from the department
    ''' name with id 0, and the status literal "ON DUTY". Its contribution_type carries id, name and
    ''' the ssf column. No rows gives an empty list. A failed connect gives Nothing, and so does an
    ''' error, which is shown first.
    ''' </summary>
    Public Function selectemployeecontribution() As ArrayList
        Dim reader As MySqlDataReader = Nothing
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectemployeecontributions"
                    .Parameters.AddWithValue("pemployeeid", Me.employee.employeeid)
                    reader = .ExecuteReader
                End With
                Dim elements As New ArrayList()
                Dim element As employeecontribution
                ' reader.Item returns Object and is converted implicitly to each parameter type. A
                ' DBNull in the amount or variation columns cannot become a Decimal or String, so
                ' it throws and the whole list is lost through the Catch.
                While reader.Read
                    element = New employeecontribution(
                        New employee(reader.Item("employeeid"),
                                     reader.Item("employeename"),
                                     "", "", "", "", "", New dept(0, reader.Item("deptname"), Nothing), Nothing, "", reader.Item("employeeLastName"), reader.Item("employeeMiddleName"), "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False),
                        New contribution_type(reader.Item("contribution_type_id"), reader.Item("contribution_type_name"), "", False, "", Nothing, Nothing, reader.Item("ssf"), Nothing, Nothing, False),
                        reader.Item("Contribution_Type_Amount"), reader.Item("Contribution_Type_variation"), reader.Item("contribution_type_Amount_By_Employer"))

                    elements.Add(element)
                End While
                reader.Close()
                Return elements
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Works like selectemployeecontribution but takes no parameter, so it returns rows for every
    ''' employee. The Catch is empty, so an error gives Nothing with no message.
    ''' </summary>
    Public Function selectallemployeecontributions() As ArrayList
        Dim reader As MySqlDataReader = Nothing
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectallemployeecontributions"
                    reader = .ExecuteReader
                End With
                Dim elements As New ArrayList()
                Dim element As employeecontribution
                While reader.Read
                    element = New employeecontribution(
                        New employee(reader.Item("employeeid"),
                                     reader.Item("employeename"),
                                     "", "", "", "", "", New dept(0, reader.Item("deptname"), Nothing), Nothing, "", reader.Item("employeeLastName"), reader.Item("employeeMiddleName"), "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False),
                        New contribution_type(reader.Item("contribution_type_id"), reader.Item("contribution_type_name"), "", False, "", Nothing, Nothing, reader.Item("ssf"), Nothing, Nothing, False),
                        reader.Item("Contribution_Type_Amount"), reader.Item("Contribution_Type_variation"), reader.Item("contribution_type_Amount_By_Employer"))

                    elements.Add(element)
                End While
                reader.Close()
                Return elements
            End If
        Catch ex As Exception
        Finally
            ' This is the only method here that closes the reader in Finally as well, which covers
            ' an exception thrown partway through the loop.
            If reader IsNot Nothing Then reader.Close()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Reads the rows for one employee and one contribution type. Only the employee id, the type id
    ''' and name, and EmployeeAmount are taken from each row. The variation is set to "" and the
    ''' employer amount to 0. The column names here (contribution_typeid, contribution_typename)
    ''' differ from the other selects. Errors return Nothing silently.
    ''' </summary>
    Public Function selectEmployeeCumcontribution_typeDetails() As ArrayList
        Dim reader As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectEmployeeCumcontribution_type"
                    .Parameters.AddWithValue("pemployeeid", Me.employee.employeeid)
                    .Parameters.AddWithValue("pcontribution_typeid", Me.contribution_type.ID)
                    reader = .ExecuteReader
                End With
                Dim elements As New ArrayList()
                Dim element As employeecontribution
                While reader.Read
                    element = New employeecontribution(New employee(reader.Item("employeeid"), "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), New contribution_type(reader.Item("contribution_typeid"), reader.Item("contribution_typename"), "", False, "", Nothing, Nothing, False, Nothing, Nothing, False), reader.Item("EmployeeAmount"),
                                                      "", Nothing)

                    elements.Add(element)
                End While
                reader.Close()
                Return elements
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the totalContribution value for this employee and contribution type.
    ''' </summary>
    Public Function selectEmployeeContributionBalance() As Decimal
        Dim vamount As Decimal
        Dim reader As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectEmployeeContributionBalance"
                    .Parameters.AddWithValue("pemployeeid", Me.employee.employeeid)
                    .Parameters.AddWithValue("pcontributionTypeID", Me.contribution_type.ID)

                    reader = .ExecuteReader
                End With

                ' Each row overwrites vamount, so with several rows the last one wins. With none,
                ' the Decimal default 0 is returned.
                While reader.Read


                    vamount = reader.Item("totalContribution")

                End While
                reader.Close()
                Return vamount
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Nothing for a Decimal is 0, so a failed connection looks the same as a zero balance. An
        ' error is shown first.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns amountdeducted for this employee and contribution type, with the last row winning as
    ''' above. Errors are not shown and give 0, the same as an empty result.
    ''' </summary>
    Public Function selectEmployeeCumcontributionBalanceBF() As Decimal
        Dim vamount As Decimal
        Dim reader As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectEmployeeCumcontribution_typeBF"
                    .Parameters.AddWithValue("pemployeeid", Me.employee.employeeid)
                    .Parameters.AddWithValue("pcontribution_typeid", Me.contribution_type.ID)
                    reader = .ExecuteReader
                End With

                While reader.Read


                    vamount = reader.Item("amountdeducted")

                End While
                reader.Close()
                Return vamount
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns MonthlyDeduct for the employee alone, so contribution_type is not needed. The last
    ''' row wins, and no rows or an error gives 0. An error is shown first.
    ''' </summary>
    Public Function EmpMonthlyLoancontribution_type() As Decimal
        Dim vamount As Decimal
        Dim reader As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "payrollSelectEmpMonthlyLoanDeduct"
                    .Parameters.AddWithValue("pemployeeid", Me.employee.employeeid)
                    reader = .ExecuteReader
                End With

                While reader.Read
                    vamount = reader.Item("MonthlyDeduct")

                End While
                reader.Close()
                Return vamount
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Sends only the employee id and the contribution type ID. The amounts and variation on this
    ''' instance are not passed to editemployeecontribution.
    ''' </summary>
    Public Function editemployeecontribution_type() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editemployeecontribution"
                    .Parameters.AddWithValue("pemployeeid", Me.employee.employeeid)
                    .Parameters.AddWithValue("pcontribution_typeid", Me.contribution_type.ID)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception

            ' As in the add methods, errors here are shown to the user and reported as
            ' False.
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Deletes the link between this employee and the contribution type, passing the type ID as
    ''' pdeductionid. It returns 1 on success. A failed connect returns 0, and Nothing for an
    ''' Integer is also 0, so callers can treat only 1 as success and cannot tell the two failures
    ''' apart.
    ''' </summary>
    Public Function deleteemployeecontribution_type() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteemployeecontribution_type"
                    .Parameters.AddWithValue("pemployeeid", Me.employee.employeeid)
                    .Parameters.AddWithValue("pdeductionid", Me.contribution_type.ID)
                    .ExecuteNonQuery()
                End With
                Return 1
            End If
        Catch ex As Exception
            ' Unlike the other methods, the message here uses the exclamation icon and an explicit
            ' empty title.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function
End Class
