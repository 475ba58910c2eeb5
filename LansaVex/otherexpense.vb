' Models one other-expense record and moves it to and from the MySQL database through stored
' procedures and one plain query. Each instance carries the data that its own add, edit and delete
' calls send, so the caller fills the properties first. The two select methods instead build new
' instances, one per row, and return them in an ArrayList. Every database method opens through
' connect(), uses the shared _cn connection, shows errors in a message box and closes the
' connection in its Finally block. Failure is reported by False, 0 or Nothing rather than by an
' exception.
Imports System.Globalization
Imports MySql.Data.MySqlClient

<Serializable()>
Public Class otherexpense

    Private _otherexpenseid As Integer
    Private _expensedescription As expensesdescription
    Private _expensedetails As String
    Private _expenseamount As Decimal
    Private _expensestamp As Char
    Private _user As User
    Private _expensedate As DateTime

    Public Property otherexpenseid() As Integer
        Get
            Return _otherexpenseid
        End Get
        Set(ByVal value As Integer)
            _otherexpenseid = value
        End Set
    End Property

    Public Property expenseamount() As Decimal
        Get
            Return _expenseamount
        End Get
        Set(ByVal value As Decimal)
            _expenseamount = value
        End Set
    End Property

    Public Property myexpensedescription() As expensesdescription
        Get
            Return _expensedescription
        End Get
        Set(ByVal value As expensesdescription)
            _expensedescription = value
        End Set
    End Property

    Public Property expensedetails() As String
        Get
            Return _expensedetails
        End Get
        Set(ByVal value As String)
            _expensedetails = value
        End Set
    End Property

    Public Property expenseuser() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property

    Public Property expensedate() As Date
        Get
            Return _expensedate
        End Get
        Set(ByVal value As Date)
            _expensedate = value
        End Set
    End Property

    Public Property expensestamp() As Char
        Get
            Return _expensestamp
        End Get
        Set(ByVal value As Char)
            _expensestamp = value
        End Set
    End Property

    ''' <summary>
    ''' Every parameter is optional so that rows can be built in part. Nothing for the Decimal gives
    ''' 0, for the Char gives Chr(0) and for the Date gives Date.MinValue, so these fields never
    ''' hold null.
    ''' </summary>
    Public Sub New(Optional ByVal pexpenseid As Integer = 0, Optional ByVal pexpensedescription As expensesdescription = Nothing, _
                  Optional ByVal pexpenseamount As Decimal = Nothing, Optional ByVal pexpensestamp As Char = Nothing, Optional ByVal puser As User = Nothing, _
                  Optional ByVal pexpensedate As Date = Nothing, Optional ByVal pexpensedetails As String = "")

        _otherexpenseid = pexpenseid
        _expensedescription = pexpensedescription

        _expenseamount = pexpenseamount
        _user = puser
        _expensedate = pexpensedate
        _expensestamp = pexpensestamp
        _expensedetails = pexpensedetails
    End Sub

    ''' <summary>
    ''' Inserts this expense. myexpensedescription and expenseuser must be set, because a missing
    ''' one raises an exception that is shown and becomes False. When connect() returns False the
    ''' function ends without a Return and yields False. expensestamp is not sent.
    ''' </summary>
    Public Function addexpense() As Boolean
        Dim ti = New CultureInfo("en-US", False).TextInfo

        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addotherexpenses"
                    ' ToTitleCase takes a String, so the description id is converted to text
                    ' before it is bound to pdescriptionid.
                    .Parameters.AddWithValue("pdescriptionid", ti.ToTitleCase(myexpensedescription.expensesdescriptionid))
                    .Parameters.AddWithValue("pexpenseamount", expenseamount)
                    .Parameters.AddWithValue("pexpenseuserid", expenseuser.userid)
                    .Parameters.AddWithValue("pexpensedate", expensedate)
                    .Parameters.AddWithValue("pexpensedetails", expensedetails)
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
    ''' Reads at most 200 rows straight from the otherexpenses table. The query has no ORDER BY, so
    ''' the server decides which 200 rows come back.
    ''' </summary>
    Function selectexpense() As ArrayList
        Dim cmd As New MySqlCommand
        Dim datareader As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from otherexpenses limit 200"
                    datareader = .ExecuteReader
                    Dim expenses As ArrayList = New ArrayList
                    Dim expense As otherexpense
                    While datareader.Read
                        ' Columns are mapped by position onto the constructor, and the description
                        ' and user are built from their ids only. A NULL in any column fails the
                        ' conversion, is shown in a message box and makes the method return
                        ' Nothing instead of a partial list.
                        expense = New otherexpense(datareader("otherexpenseid"), New expensesdescription(datareader("expensedescriptionid")), datareader("expenseamount"), datareader("expensestamp"), _
                                                    New User(datareader("expenseuserid")), datareader("expensedate"), datareader("expensedetails"))
                        expenses.Add(expense)
                    End While
                    datareader.Close()
                    ' An empty table gives an empty list, which callers can tell apart from the
                    ' Nothing returned on a connection failure or an error.
                    Return expenses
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
    ''' Fetches the expenses that the selectexpensesList procedure returns for the adate1 to adate2
    ''' range. Its result set names the id column otherexpensesid and supplies the description under
    ''' expensedescription, unlike the raw table read in selectexpense.
    ''' </summary>
    Function selectexpenseList(ByVal adate1 As Date, ByVal adate2 As Date) As ArrayList
        Dim cmd As New MySqlCommand
        Dim datareader As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectexpensesList"
                    .Parameters.AddWithValue("pdatefrom", adate1)
                    .Parameters.AddWithValue("pdateto", adate2)
                    datareader = .ExecuteReader
                    Dim expenses As ArrayList = New ArrayList
                    Dim expense As otherexpense
                    While datareader.Read
                        ' No stamp column is read here, so expensestamp is passed as Nothing and
                        ' ends up as Chr(0) on every row.
                        expense = New otherexpense(datareader("otherexpensesid"), New expensesdescription(datareader("expensedescription")), datareader("expenseamount"),
                                                    Nothing, New User(datareader("expenseuserid")), datareader("expensedate"), datareader("expensedetails"))
                        expenses.Add(expense)
                    End While
                    datareader.Close()
                    Return expenses
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Expense List")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Updates the row whose id is otherexpenseid with the current description, amount, date,
    ''' details and user. As in addexpense, a missing description or user ends in a message box and
    ''' False, and a failed connect() also yields False.
    ''' </summary>
    Function editexpense() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editotherexpense"
                    .Parameters.AddWithValue("pexpenseid", otherexpenseid)
                    .Parameters.AddWithValue("pdescriptionid", myexpensedescription.expensesdescriptionid)
                    .Parameters.AddWithValue("pexpenseamount", expenseamount)
                    .Parameters.AddWithValue("pexpensedate", expensedate)
                    .Parameters.AddWithValue("pexpensedetails", expensedetails)
                    .Parameters.AddWithValue("pexpenseuserid", expenseuser.userid)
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
    ''' Deletes the row keyed by otherexpenseid and returns 1 on success and 0 on error. A failed
    ''' connect() falls through and returns the Integer default 0.
    ''' </summary>
    Function deleteexpense() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteexpense"
                    .Parameters.AddWithValue("pexpensesid", otherexpenseid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try

    End Function
End Class
