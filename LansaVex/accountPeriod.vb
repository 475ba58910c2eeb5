' Holds one accounting period (id, description, start and end dates, status, profit) and reads and
' writes periods in MySQL. Each data method calls connect() and, only when it returns True, runs a
' command on the shared _cn connection. The Finally block then closes that connection, so no
' method leaves it open for the next one. Add, edit and delete read the current property values,
' so callers set them first. The select methods turn result rows into new accountPeriod objects in
' an ArrayList, and the ID lookups return a Short that is 0 when nothing is found.
Imports MySql.Data.MySqlClient
Imports System.Globalization
<Serializable()> Public Class accountPeriod

    Private _accountPeriodId As Integer
    Private _accountPeriodDescription As String
    Private _startDate As Date
    Private _endDate As Date
    Private _status As String
    ''' <summary>
    ''' Profit is read from the database only by selectCategoryaccountPeriod, and the other selects
    ''' leave it at 0. It is sent only by AddOpeningBalances and as the filter of
    ''' selectCategoryaccountPeriod.
    ''' </summary>
    Private _profit As Decimal

    Public Property AccountPeriodDescription() As String
        Get
            Return _accountPeriodDescription
        End Get
        Set(ByVal value As String)
            _accountPeriodDescription = value
        End Set
    End Property

    Public Property AccountPeriodId() As Integer
        Get
            Return _accountPeriodId
        End Get
        Set(ByVal value As Integer)
            _accountPeriodId = value
        End Set
    End Property

    Public Property StartDate() As Date
        Get
            Return _startDate
        End Get
        Set(ByVal value As Date)
            _startDate = value
        End Set
    End Property

    Public Property EndDate() As Date
        Get
            Return _endDate
        End Get
        Set(ByVal value As Date)
            _endDate = value
        End Set
    End Property

    Public Property Status() As String
        Get
            Return _status
        End Get
        Set(ByVal value As String)
            _status = value
        End Set
    End Property

    Public Property Profit() As Decimal
        Get
            Return _profit
        End Get
        Set(ByVal value As Decimal)
            _profit = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional, so New accountPeriod() gives Id 0, empty strings, Profit 0 and
    ''' both dates at Date.MinValue, because Nothing for a Date means its default value. Arguments
    ''' are positional, and the description comes before the dates.
    ''' </summary>
    Sub New(Optional ByVal paccountPeriodId As Integer = 0,
       Optional pAPDescription As String = "",
       Optional ByVal pstartDate As Date = Nothing,
       Optional pendDate As Date = Nothing,
       Optional pstatus As String = "",
       Optional pprofit As Decimal = 0)
        AccountPeriodId = paccountPeriodId
        AccountPeriodDescription = pAPDescription
        ' Values go through the properties, which do no checks, so an EndDate before StartDate is
        ' kept as given.
        EndDate = pendDate
        Status = pstatus
        StartDate = pstartDate
        Profit = pprofit
    End Sub
    ''' <summary>
    ''' Inserts from the current property values. AccountPeriodId is not sent, so it has no effect
    ''' on the new row. Returns True only when connect() succeeds and the procedure runs without
    ''' throwing; any exception is shown in a message box and gives False.
    ''' </summary>
    Public Function addAccountPeriod() As Boolean
        Dim txtInfo As TextInfo = New CultureInfo("en-US", False).TextInfo()
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addaccountPeriod"
                    .Parameters.AddWithValue("pDescription", AccountPeriodDescription)
                    .Parameters.AddWithValue("pendDate", EndDate)
                    .Parameters.AddWithValue("pstartDate", StartDate)
                    .Parameters.AddWithValue("pstatus", Status)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally runs after either Return, and cmd.Connection is the same object as _cn, so
            ' every call leaves the shared connection closed and the next call depends on
            ' connect() again.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returns False.
        Return False
    End Function
    ''' <summary>
    ''' Sends the same parameters as addAccountPeriod plus AccountPeriodId, which picks the row to
    ''' change, so AccountPeriodId must hold a loaded period's id before calling.
    ''' </summary>
    Public Function editAccountPeriod() As Boolean
        Dim txtInfo As TextInfo = New CultureInfo("en-US", False).TextInfo()
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "EditAccountPeriod"
                    .Parameters.AddWithValue("pDescription", AccountPeriodDescription)
                    .Parameters.AddWithValue("pendDate", EndDate)
                    .Parameters.AddWithValue("pstartDate", StartDate)
                    .Parameters.AddWithValue("pstatus", Status)
                    .Parameters.AddWithValue("pAccountPeriodId", AccountPeriodId)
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
    ''' Unlike add and edit, errors are swallowed with no message. When connect() returns False
    ''' nothing is returned explicitly, so the Function yields its default, False.
    ''' </summary>
    Public Function deleteaccountPeriodid() As Boolean

        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteaccountPeriod"
                    .Parameters.AddWithValue("pAccountPeriodId", AccountPeriodId)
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

    End Function
    ''' <summary>
    ''' Sends this instance's Profit, Status and StartDate together with the debit and credit ids
    ''' and item ids passed in. vDate goes as pDate, and the Date arguments DracctType and
    ''' CracctType go as pDrendDate and pCrendDate. An exception and a False connect() both give
    ''' False with no message.
    ''' </summary>
    Public Function AddOpeningBalances(ByVal vDate As Date, ByVal vDraccountPeriodID As Integer, ByVal vDraccountPeriodItemID As Short, ByVal vCraccountPeriodID As Integer, ByVal vCraccountPeriodItemID As Short, ByVal DracctType As Date, ByVal CracctType As Date) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addOpeningBalances"
                    .Parameters.AddWithValue("pprofit", Profit)
                    .Parameters.AddWithValue("pstatus", Status)
                    .Parameters.AddWithValue("pstartDate", StartDate)
                    .Parameters.AddWithValue("pDraccountPeriodID", vDraccountPeriodID)
                    .Parameters.AddWithValue("pDraccountPeriodItemID", vDraccountPeriodItemID)
                    .Parameters.AddWithValue("pCraccountPeriodID", vCraccountPeriodID)
                    .Parameters.AddWithValue("pCraccountPeriodItemID", vCraccountPeriodItemID)
                    .Parameters.AddWithValue("pDate", vDate)
                    .Parameters.AddWithValue("pDrendDate", DracctType)
                    .Parameters.AddWithValue("pCrendDate", CracctType)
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

    End Function
    ''' <summary>
    ''' Each row becomes a new accountPeriod built by position, with no sixth argument, so Profit is
    ''' 0 on every item. No rows give an empty list, while a failed connect() or any exception gives
    ''' Nothing, so callers must test for both.
    ''' </summary>
    Public Function selectaccountPeriods() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectAccountperiods"
                    Dim reader As MySqlDataReader = .ExecuteReader()
                    Dim accountPeriods As New ArrayList
                    Dim accountP As accountPeriod
                    While reader.Read()
                        ' CStr and CDate throw on a DBNull column, which stops the whole read: the
                        ' message box shows and the method returns Nothing rather than a partial
                        ' list.
                        accountP = New accountPeriod((CInt(reader.Item("accountPeriodid"))),
                                        CStr(reader.Item("APDescription")),
                                        CDate(reader.Item("accountStartDate")),
                                        CDate(reader.Item("accountEndDate")),
                                        CStr(reader.Item("APStatus")))
                        accountPeriods.Add(accountP)
                    End While
                    reader.Close()
                    Return accountPeriods
                End With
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
    ''' Uses the same row mapping and return rules as selectaccountPeriods. Which periods count as
    ''' active is decided by the stored procedure, and the result is still a list that may hold
    ''' zero, one or several items.
    ''' </summary>
    Public Function selectActiveAccountPeriod() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectActiveAccountPeriod"
                    Dim reader As MySqlDataReader = .ExecuteReader()
                    Dim accountPeriods As New ArrayList
                    Dim accountP As accountPeriod
                    While reader.Read()
                        accountP = New accountPeriod((CInt(reader.Item("accountPeriodid"))),
                                        CStr(reader.Item("APDescription")),
                                        CDate(reader.Item("accountStartDate")),
                                        CDate(reader.Item("accountEndDate")),
                                        CStr(reader.Item("APStatus")))
                        accountPeriods.Add(accountP)
                    End While
                    reader.Close()
                    Return accountPeriods
                End With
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
    ''' Uses this instance's Profit as its only input and reads differently named columns
    ''' (startDate, endDate, Status, profit). The description is always empty and Profit is filled
    ''' from the row. Empty results, Nothing and DBNull behave as in selectaccountPeriods.
    ''' </summary>
    Public Function selectCategoryaccountPeriod() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectCategoryaccountPeriod"
                    .Parameters.AddWithValue("pprofit", Profit)
                    Dim reader As MySqlDataReader = .ExecuteReader()
                    Dim accountPeriods As New ArrayList
                    Dim accountPeriod As accountPeriod
                    While reader.Read()
                        accountPeriod = New accountPeriod((CInt(reader.Item("accountPeriodid"))),
                                        "",
                                        CDate(reader.Item("startDate")),
                                        CDate(reader.Item("endDate")),
                                        CStr(reader.Item("Status")),
                                        CDec(reader.Item("profit")))
                        accountPeriods.Add(accountPeriod)
                    End While
                    reader.Close()
                    Return accountPeriods
                End With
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
    ''' Runs a fixed text query with no parameters and returns the accountPeriodID of the matching
    ''' row, or 0 when none match.
    ''' </summary>
    Public Function EmployeeReimbursementID() As Short
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select accountPeriodID from acc_accountPeriods where startDate = 'Employee Reimbursements Payable'"
                    Dim reader As MySqlDataReader = .ExecuteReader()
                    ' eR starts at 0, so no rows return 0. With several rows the loop overwrites
                    ' it each time and the last row read wins.
                    Dim eR As Short
                    While reader.Read()
                        ' CShort throws OverflowException for an id above 32767. The exception is
                        ' caught and shown, and the method then returns 0.
                        eR = CShort(reader.Item("accountPeriodID"))
                    End While
                    reader.Close()
                    Return eR
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' The date part of accName is sent as a Date parameter and compared against startDate.
    ''' The last row wins, and no match gives 0.
    ''' </summary>
    Public Function GetaccountPeriodID(ByVal accName As Date) As Short
        ' The value is bound as a parameter rather than placed in the SQL text. An id outside the
        ' Short range is reported in a message box and gives 0, the same as a missing match.
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select accountPeriodID from acc_accountPeriods where startDate = @accName"
                    .Parameters.AddWithValue("@accName", accName.Date)
                    Dim reader As MySqlDataReader = .ExecuteReader()
                    Dim eR As Short
                    While reader.Read()
                        eR = CShort(reader.Item("accountPeriodID"))
                    End While
                    reader.Close()
                    Return eR
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function

End Class
