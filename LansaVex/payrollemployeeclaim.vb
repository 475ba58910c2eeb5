' Represents one employee payroll claim and reads and writes claims in MySQL through stored
' procedures. An instance serves both as the record and as the query input. The add, edit and
' delete methods send its own properties, while the select methods read myemployee as the employee
' filter and return an ArrayList of new instances built from each row. Two select methods reuse
' claimamount and mydeduction to carry summed balances rather than single claims. Each method
' connects through connect() on the shared _cn connection and closes it in Finally; only some show
' errors, and the rest return False, 0 or Nothing silently.
Imports MySql.Data.MySqlClient
Imports System.Globalization
<Serializable()>
Public Class payrollemployeeclaim

    Private _claimid As Integer
    Private _employee As employee
    Private _deduction As payrollemployeededuction
    Private _claimamount As Decimal
    Private _claimdate As Date
    Private _datepaid As Date
    Private _user As User
    Private _notes As String
    Private _paymode As String
    Private _transid As Integer

    Public Property myemployee() As employee
        Get
            Return _employee
        End Get
        Set(ByVal value As employee)
            _employee = value
        End Set
    End Property

    Public Property mydeduction() As payrollemployeededuction
        Get
            Return _deduction
        End Get
        Set(ByVal value As payrollemployeededuction)
            _deduction = value
        End Set
    End Property

    Public Property claimdate() As Date
        Get
            Return _claimdate
        End Get
        Set(ByVal value As Date)
            _claimdate = value
        End Set
    End Property

    Public Property claimamount() As Decimal
        Get
            Return _claimamount
        End Get
        Set(ByVal value As Decimal)
            _claimamount = value
        End Set
    End Property

    Public Property datepaid() As Date
        Get
            Return _datepaid
        End Get
        Set(ByVal value As Date)
            _datepaid = value
        End Set
    End Property

    Public Property user() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property


    Public Property claimid() As Integer
        Get
            Return _claimid
        End Get
        Set(ByVal value As Integer)
            _claimid = value
        End Set
    End Property

    Public Property transid() As Integer
        Get
            Return _transid
        End Get
        Set(ByVal value As Integer)
            _transid = value
        End Set
    End Property

    Public Property notes() As String
        Get
            Return _notes
        End Get
        Set(ByVal value As String)
            _notes = value
        End Set
    End Property

    Public Property paymode() As String
        Get
            Return _paymode
        End Get
        Set(ByVal value As String)
            _paymode = value
        End Set
    End Property

    ''' <summary>
    ''' datepaid is not a parameter, so it stays Date.MinValue until it is set through its property.
    ''' Omitted numbers default to 0 and omitted strings to empty text.
    ''' </summary>
    Sub New(Optional ByVal pclaimid As Integer = 0, Optional ByVal pemployee As employee = Nothing, _
                    Optional ByVal pclaimamount As Decimal = Nothing, Optional ByVal pclaimdate As Date = Nothing, _
                     Optional ByVal puser As User = Nothing, Optional ByVal pdeduction As payrollemployeededuction = Nothing, Optional ByVal pnotes As String = "", _
                     Optional ByVal ppaymode As String = "", Optional ByVal ptransid As Integer = 0)

        _employee = pemployee
        _claimamount = pclaimamount
        _claimdate = pclaimdate
        _user = puser
        _notes = pnotes
        _paymode = ppaymode
        _claimid = pclaimid
        _transid = ptransid
        mydeduction = pdeduction


    End Sub


    ''' <summary>
    ''' Saves the claim through addpayroll_claim, including datepaid and the deduction. A missing
    ''' user is sent as id 0, but myemployee and mydeduction with its deduction must be set, or the
    ''' resulting exception is shown and False is returned. A failed connect() also yields False.
    ''' </summary>
    Public Function addpayroll_claim() As Boolean
        Dim cmd As New MySqlCommand
        Dim ti = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addpayroll_claim"
                    .Parameters.AddWithValue("pemployeeid", myemployee.employeeid)
                    .Parameters.AddWithValue("pclaimamount", claimamount)
                    .Parameters.AddWithValue("pclaimdate", claimdate)
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("puser", If(user Is Nothing, 0, user.userid))
                    .Parameters.AddWithValue("pnotes", notes)
                    .Parameters.AddWithValue("ppaymode", paymode)
                    .Parameters.AddWithValue("pdeductionid", mydeduction.deduction.deductionid)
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

    End Function
    ''' <summary>
    ''' This overload calls a different procedure, addemployeeclaim. It adds the bank id and cheque
    ''' number but sends neither datepaid nor a deduction. Unlike the parameterless overload it has
    ''' no fallback for a missing user, so user must be set.
    ''' </summary>
    Public Function addpayroll_claim(ByVal bnkid As Short, ByVal chq As String) As Boolean
        Dim cmd As New MySqlCommand
        Dim ti = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addemployeeclaim"
                    .Parameters.AddWithValue("pemployeeid", myemployee.employeeid)
                    .Parameters.AddWithValue("pclaimamount", claimamount)
                    .Parameters.AddWithValue("pclaimdate", claimdate)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pnotes", notes)
                    .Parameters.AddWithValue("ppaymode", paymode)
                    .Parameters.AddWithValue("pbankid", bnkid)
                    .Parameters.AddWithValue("pchequenumber", chq)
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

    End Function

    ''' <summary>
    ''' Lists every claim of myemployee, which must be set. Errors are swallowed silently and give
    ''' Nothing, while an employee with no claims gives an empty list.
    ''' </summary>
    Public Function selectpayroll_claim() As ArrayList
        Dim cmd As New MySqlCommand
        Dim datareader As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpayroll_claims"
                    .Parameters.AddWithValue("pemployeeid", myemployee.employeeid)
                    datareader = .ExecuteReader
                    Dim myclaims As ArrayList = New ArrayList
                    Dim myclaim As payrollemployeeclaim
                    While datareader.Read
                        ' Each row builds the employee and user from id and name, leaves the
                        ' deduction as Nothing and transid at 0, and never reads datepaid, so
                        ' these fields are not filled on the returned claims.
                        myclaim = New payrollemployeeclaim(datareader("claimid"), New employee(datareader("employeeid"), datareader("employeename")), datareader("claimamount"), _
                                                                   datareader("claimdate"), New User(datareader("userid"), datareader("username")), Nothing, datareader("notes"), datareader("paymode"))

                        myclaims.Add(myclaim)
                    End While
                    datareader.Close()
                    ' Close on an already closed ADO.NET connection has no effect, so the second
                    ' Close in Finally does nothing more.
                    .Connection.Close()
                    Return myclaims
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
    ''' Takes no filter and returns one entry per row of selectemployeetotalclaim. Each entry uses
    ''' claimid 0 and stores the row's balance in claimamount rather than a single claim's amount.
    ''' </summary>
    Public Function selectpayrollTotalclaim() As ArrayList
        Dim cmd As New MySqlCommand
        Dim datareader As MySqlDataReader

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectemployeetotalclaim"
                    datareader = .ExecuteReader
                    Dim myclaims As ArrayList = New ArrayList
                    Dim myclaim As payrollemployeeclaim
                    While datareader.Read
                        ' A NULL balance becomes 0, so an employee row with no balance yields
                        ' claimamount 0 rather than an error. The remaining constructor arguments
                        ' take their defaults.
                        myclaim = New payrollemployeeclaim(0, New employee(datareader("employeeid"), datareader("employeename")), IIf(datareader("balance") Is DBNull.Value, 0, datareader("balance")))
                        myclaims.Add(myclaim)
                    End While
                    datareader.Close()
                    .Connection.Close()
                    Return myclaims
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
    ''' For myemployee, returns one entry per deduction row. claimamount holds totalclaims, and
    ''' mydeduction wraps the deduction's id and name together with totaldeductions, so callers can
    ''' set the two totals side by side.
    ''' </summary>
    Public Function selectPayrollClaimBalance() As ArrayList
        Dim cmd As New MySqlCommand
        Dim datareader As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "payrollselectEmployeeDeductionBalance"
                    .Parameters.AddWithValue("pemployeeid", myemployee.employeeid)
                    datareader = .ExecuteReader()
                    Dim myclaims As ArrayList = New ArrayList
                    Dim myclaim As payrollemployeeclaim
                    While datareader.Read
                        ' The empty positions skip claimdate and user, which keep their defaults.
                        ' Only totalclaims is guarded against NULL, so a NULL in another column
                        ' raises an exception that is swallowed, and the method returns Nothing.
                        myclaim = New payrollemployeeclaim(0, New employee(datareader("employeeid")), IIf(datareader("totalclaims") Is DBNull.Value, 0, datareader("totalclaims")), , , New payrollemployeededuction(Nothing, New deduction(datareader("deductionid"), datareader("deductionname")), datareader("totaldeductions")))
                        myclaims.Add(myclaim)
                    End While
                    datareader.Close()
                    .Connection.Close()
                    Return myclaims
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
    ''' Rewrites the claim identified by claimid with every field, including datepaid, bank, cheque
    ''' and deduction; puser falls back to 0 as in the first add overload. Any exception, including
    ''' a missing employee or deduction, returns False without a message, and a failed connect()
    ''' also gives False.
    ''' </summary>
    Public Function editpayroll_claim(ByVal bnkid As Integer, ByVal chq As String) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editpayroll_claim"
                    .Parameters.AddWithValue("pclaimid", claimid)
                    .Parameters.AddWithValue("pemployeeid", myemployee.employeeid)
                    .Parameters.AddWithValue("pclaimamount", claimamount)
                    .Parameters.AddWithValue("pclaimdate", claimdate)
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("puser", If(user Is Nothing, 0, user.userid))
                    .Parameters.AddWithValue("pnotes", notes)
                    .Parameters.AddWithValue("ppaymode", paymode)
                    .Parameters.AddWithValue("pbankid", bnkid)
                    .Parameters.AddWithValue("pchequenumber", chq)
                    .Parameters.AddWithValue("pdeductionid", mydeduction.deduction.deductionid)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Deletes the claim by employee, transid, claimid and paymode and returns 1 on success.
    ''' transid is filled only through the constructor or the property, since none of the select
    ''' methods reads it.
    ''' </summary>
    Public Function deletepayroll_claim() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteemployeeclaim"
                    .Parameters.AddWithValue("pemployeeid", myemployee.employeeid)
                    .Parameters.AddWithValue("ptransid", transid)
                    .Parameters.AddWithValue("pclaimid", claimid)
                    .Parameters.AddWithValue("ppaymode", paymode)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return 1
                End With
            End If
        Catch ex As MySqlException
            ' MySQL error 1451 is a foreign-key failure, raised when other rows still refer to
            ' this claim. Only that case gets a message; any other MySqlException passes silently
            ' to the final Return 0.
            If ex.Number = 1451 Then MsgBox("idf in use", MsgBoxStyle.Critical, "Cannot delete")
        Catch ex As Exception
            ' The MySqlException clause above catches all database errors first, so this clause
            ' only sees other exceptions, such as a missing myemployee.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function

End Class
