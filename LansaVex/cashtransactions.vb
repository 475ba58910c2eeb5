' Reads and updates cash, bank and petty-cash balances in a MySQL accounting database. Each
' cashtransactions instance is both a small data holder (id, balance, date) and the object that
' runs the queries. Every database method follows the same path: connect() must return True, the
' per-instance command _cm is pointed at _cn, its parameters are cleared, one stored procedure or
' SQL text runs, and the Finally block closes the connection. The add, edit and delete methods
' send this instance's own cashtransid, cashbalance and Transdate, so callers set those properties
' first. Lookup methods return a new object carrying an account id and a balance.
Imports MySql.Data.MySqlClient
Imports System.Globalization
Imports System.Runtime.Serialization
''' <summary>
''' All methods of one instance share the single command _cm, so one instance should not run two of
''' its methods at the same time; each method rebuilds the command's text and parameters before it
''' executes.
''' </summary>
<System.Serializable()> Public Class cashtransactions

    ''' <summary>
    ''' Holds an account or account item id. Lookup methods fill it with accountId or accountItemId,
    ''' and the edit and delete methods send it as pBankID or pcashtransid.
    ''' </summary>
    Public Property cashtransid As Integer
    ''' <summary>
    ''' Sent as pcashbalance by addcashbalance and by every edit method; in lookup results it holds
    ''' the stored balance of the account or item that was found.
    ''' </summary>
    Public Property cashbalance As Decimal
    ''' <summary>
    ''' Sent as pdate by the three long edit methods; it stays at Date's default value when an
    ''' instance is built with only two arguments, as the lookups do.
    ''' </summary>
    Public Property Transdate As Date
    Private _account As account
    Private _accountItem As accountItem
    Private _employee As employee
    Private _cashDetails As String
    ''' <summary>
    ''' MySqlCommand cannot be serialized, so it is skipped. After binary deserialization this field
    ''' would be Nothing, because field initializers do not run then, so it is rebuilt after
    ''' deserialization.
    ''' </summary>
    <NonSerialized()> Dim _cm As New MySqlCommand

    <OnDeserialized()>
    Private Sub RebuildCommand(ByVal context As StreamingContext)
        _cm = New MySqlCommand
    End Sub

    ''' <summary>
    ''' Optional parameters default to Nothing, which for these value types means 0, 0D and Date's
    ''' default value. For example, New cashtransactions(7, 250D) gives cashtransid 7, cashbalance
    ''' 250 and that default Transdate. The auto-property backing fields are assigned directly.
    ''' </summary>
    Sub New(Optional ByVal pcashtransid As Integer = Nothing,
            Optional ByVal pcashbalance As Decimal = Nothing,
            Optional ByVal pTransDate As Date = Nothing)
        _cashtransid = pcashtransid
        _cashbalance = pcashbalance
        Me.Transdate = pTransDate
    End Sub

    Public Function addcashbalance() As Boolean
        Dim ti As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            ' When connect() returns False nothing is executed, and the method ends at the final
            ' Return False.
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addcashbalance"
                    ' Clearing is needed because _cm is reused by every method of the instance;
                    ' otherwise parameters left over from an earlier call would also be sent to
                    ' this procedure.
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pcashbalance", Me.cashbalance)
                    .ExecuteNonQuery()
                    ' Returning inside the Try still runs the Finally block, so the connection is
                    ' closed before the caller receives True.
                    Return True
                End With
            End If
        Catch ex As Exception
            ' Errors are shown to the user and reported as False instead of being rethrown.
            MsgBox(ex.Message)
            Return False
        Finally
            ' The IsNot Nothing test covers a first call on a new instance where connect() failed,
            ' when _cm has not yet been given any connection.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function


    ''' <summary>
    ''' Returns the accountItemId of the acc_accountitems row named 'Cash'. It returns 0 when no
    ''' such row exists, when connect() fails, or when the query throws, because Return Nothing in
    ''' an Integer function yields 0. Callers cannot tell these cases apart.
    ''' </summary>
    Public Function selectcashAccID() As Integer
        Try
            If connect() = True Then
                Dim dr As MySqlDataReader
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' Three columns are selected, but only accountItemId is read here.
                    .CommandText = "select accountId,accountItemId, accountItemBalance Cashbalance from acc_accountitems where accountItemName = 'Cash'"
                    ' SingleRow asks the reader for just the first row. The loop keeps the value
                    ' from the last row it reads, and with one row that is the first match.
                    dr = .ExecuteReader(CommandBehavior.SingleRow)
                    Dim CashID As Integer
                    While dr.Read
                        ' dr.Item returns an Object; assigning it to the Integer converts it
                        ' implicitly.
                        CashID = dr.Item("accountItemId")
                    End While
                    dr.Close()
                    Return CashID
                End With
            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Uses the same pattern as selectcashAccID, but reads the accountId of the acc_accounts row
    ''' named 'Freight Sterling Cash'. selectSterlingcashbalance returns that same row together with
    ''' its balance.
    ''' </summary>
    Public Function selectFreightcashAccID() As Integer
        Try
            If connect() = True Then
                Dim dr As MySqlDataReader
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select accountId, accountBalance Cashbalance from acc_accounts where accountName = 'Freight Sterling Cash'"
                    dr = .ExecuteReader(CommandBehavior.SingleRow)
                    Dim CashID As Integer
                    While dr.Read
                        CashID = dr.Item("accountId")
                    End While
                    dr.Close()
                    Return CashID
                End With
            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    '4.17
    Public Function ResetCashTransaction() As Boolean
        ' Calls the ResetCashTransaction procedure, which takes no parameters. Clear still matters
        ' so that parameters from an earlier call are not passed along. Errors are shown in a
        ' message box and reported as False.
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ResetCashTransaction"
                    .Parameters.Clear()
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Runs SelectPettyCashBalance for one currency id. It returns a cashtransactions whose
    ''' cashtransid is the row's accountItemId and whose cashbalance is that row's balance.
    ''' </summary>
    Public Function selectPettyCashbalance(ByVal curId As Integer) As cashtransactions

        Try
            If connect() = True Then
                Dim dr As MySqlDataReader
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectPettyCashBalance"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pCurrencyId", curId)
                    ' Unlike the SQL-text lookups, no SingleRow flag is passed, so every row is
                    ' read and each one overwrites cash. If rows come back for items 3 and then 8,
                    ' the result carries item 8.
                    dr = .ExecuteReader
                    ' Starts as a zero-filled object, so a currency with no rows gives cashtransid
                    ' 0 and balance 0 instead of Nothing. Nothing comes back only when connect()
                    ' fails or an exception is swallowed.
                    Dim cash As New cashtransactions(0, 0, Nothing)
                    While dr.Read
                        cash = New cashtransactions(dr.Item("accountItemId"), dr.Item("cashbalance"))
                    End While
                    dr.Close()
                    Return cash
                End With
            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    '4.16      
    Public Function CashTransfer(ByVal Type As String, ByVal Amount As Decimal, ByVal chque As String, ByVal bankid As Int16) As Boolean
        ' Passes the transfer type, amount, cheque number and bank id to cashBankTransfer. bankid
        ' is Int16, so the caller must keep bank ids between -32768 and 32767 or the conversion at
        ' the call fails.
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "cashBankTransfer"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("ptype", Type)
                    .Parameters.AddWithValue("pamount", Amount)
                    .Parameters.AddWithValue("pChequeNumber", chque)
                    .Parameters.AddWithValue("pBankid", bankid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function

    '4.7
    Public Function EmployeeCashTransfer(ByVal Amount As Decimal, ByVal userid As Int16, ByVal empid As Integer) As Boolean
        ' Records an amount through cashFromEmployee, tagged with the acting user id (Int16) and
        ' the employee id. Any error is shown in a message box and reported as False.
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "cashFromEmployee"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pcashamount", Amount)
                    .Parameters.AddWithValue("puserid", userid)
                    .Parameters.AddWithValue("pemployeeid", empid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function

    '4. selection of cashbalance
    Public Function selectcashbalance() As accountItem
        ' Runs the same 'Cash' item query as selectcashAccID, but returns an accountItem built
        ' from the item id and balance, with the other constructor arguments left empty or
        ' Nothing. A missing row yields the all-zero accountItem created first.
        Try
            If connect() = True Then
                Dim dr As MySqlDataReader
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select accountID,accountItemId, accountItemBalance Cashbalance from acc_accountitems where accountItemName = 'Cash'"
                    dr = .ExecuteReader(CommandBehavior.SingleRow)
                    Dim CashAC As New accountItem(0, "", "", 0, Nothing, "")
                    While dr.Read
                        ' The balance is read under the Cashbalance alias given in the SQL, not
                        ' under the table's column name.
                        CashAC = New accountItem(dr.Item("accountItemId"), "", "", dr.Item("cashbalance"), Nothing, "")
                    End While
                    dr.Close()
                    Return CashAC
                End With
            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    '29
    '4.29
    Public Function selectDollarcashbalance() As cashtransactions

        ' Returns the acc_accounts row named 'Freight Dollar Cash' as a cashtransactions, with
        ' cashtransid set to accountId and cashbalance to accountBalance. An unmatched name gives
        ' (0, 0), while a failed connect or a swallowed exception gives Nothing. Callers should
        ' therefore test for Nothing before reading the balance.
        Try
            If connect() = True Then
                Dim dr As MySqlDataReader
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select accountId, accountBalance Cashbalance from acc_accounts where accountName = 'Freight Dollar Cash'"
                    dr = .ExecuteReader(CommandBehavior.SingleRow)
                    Dim cash As New cashtransactions(0, 0, Nothing)
                    While dr.Read
                        ' The two-argument constructor leaves Transdate at its default, so only
                        ' the id and balance of the returned object are meaningful.
                        cash = New cashtransactions(dr.Item("accountId"), dr.Item("cashbalance"))
                    End While
                    dr.Close()
                    Return cash
                End With
            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    Public Function selectSterlingBankAccount() As cashtransactions

        ' Same lookup as selectDollarcashbalance, for the account named 'Sterling Bank Account'.
        Try
            If connect() = True Then
                Dim dr As MySqlDataReader
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select accountId, accountBalance Cashbalance from acc_accounts where accountName = 'Sterling Bank Account'"
                    dr = .ExecuteReader(CommandBehavior.SingleRow)
                    Dim cash As New cashtransactions(0, 0, Nothing)
                    While dr.Read
                        cash = New cashtransactions(dr.Item("accountId"), dr.Item("cashbalance"))
                    End While
                    dr.Close()
                    Return cash
                End With
            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    '4.12
    Public Function selectFreightLocalAccount() As cashtransactions

        ' Same lookup as selectDollarcashbalance, for the account named 'Freight Local Account'.
        Try
            If connect() = True Then
                Dim dr As MySqlDataReader
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select accountId, accountBalance Cashbalance from acc_accounts where accountName = 'Freight Local Account'"
                    dr = .ExecuteReader(CommandBehavior.SingleRow)
                    Dim cash As New cashtransactions(0, 0, Nothing)
                    While dr.Read
                        cash = New cashtransactions(dr.Item("accountId"), dr.Item("cashbalance"))
                    End While
                    dr.Close()
                    Return cash
                End With
            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    Public Function selectSterlingcashbalance() As cashtransactions

        ' Same lookup as selectDollarcashbalance, for 'Freight Sterling Cash';
        ' selectFreightcashAccID returns only this row's id.
        Try
            If connect() = True Then
                Dim dr As MySqlDataReader
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select accountId, accountBalance Cashbalance from acc_accounts where accountName = 'Freight Sterling Cash'"
                    dr = .ExecuteReader(CommandBehavior.SingleRow)
                    Dim cash As New cashtransactions(0, 0, Nothing)
                    While dr.Read
                        cash = New cashtransactions(dr.Item("accountId"), dr.Item("cashbalance"))
                    End While
                    dr.Close()
                    Return cash
                End With
            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    '4.3 freight local cash
    Public Function selectFreightLocalCashBalance() As cashtransactions

        ' Same lookup as selectDollarcashbalance, for the account named 'Freight Local Cash'.
        Try
            If connect() = True Then
                Dim dr As MySqlDataReader
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select accountId, accountBalance Cashbalance from acc_accounts where accountName = 'Freight Local Cash'"
                    dr = .ExecuteReader(CommandBehavior.SingleRow)
                    Dim cash As New cashtransactions(0, 0, Nothing)
                    While dr.Read
                        cash = New cashtransactions(dr.Item("accountId"), dr.Item("cashbalance"))
                    End While
                    dr.Close()
                    Return cash
                End With
            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    '4. editing staff acc cashbalance
    Public Function editCashBalance(ByVal uid As Int32, ByVal type As String, ByVal charge As String, ByVal DrAccountID As Int32, ByVal DrAccountItemID As Int16, ByVal CrAccountID As Int32, ByVal CrAccountItemID As Int16, ByVal vAccountName As String, ByVal DracctType As String, ByVal CracctType As String, ByVal transDesc As String, ByVal CurId As Integer, ByVal CurRate As Decimal) As Boolean

        ' Posts a transaction through editcashbalance1. The debit and credit sides each get an
        ' account id, an item id and a type. The amount, date and bank id come from this
        ' instance's cashbalance, Transdate and cashtransid. The item ids are Int16, so they must
        ' fit in -32768 to 32767. Any exception returns False without a message, unlike
        ' addcashbalance.
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editcashbalance1"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pcashbalance", Me.cashbalance)
                    .Parameters.AddWithValue("puserid", uid)
                    .Parameters.AddWithValue("pdate", Transdate)
                    .Parameters.AddWithValue("pType", type)
                    .Parameters.AddWithValue("pcharge", charge)
                    .Parameters.AddWithValue("pDrAccountID", DrAccountID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccountItemID)
                    .Parameters.AddWithValue("pCrAccountID", CrAccountID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccountItemID)
                    .Parameters.AddWithValue("pAccountName", vAccountName)
                    .Parameters.AddWithValue("pDrAccountType", DracctType)
                    .Parameters.AddWithValue("pCrAccountType", CracctType)
                    ' pBankID is taken from cashtransid, so an instance returned by a lookup such
                    ' as selectSterlingBankAccount already carries that account's id here.
                    .Parameters.AddWithValue("pBankID", Me.cashtransid)
                    .Parameters.AddWithValue("ptransactionDescription", transDesc)
                    ' The currency id and exchange rate are passed as given; this method does no
                    ' conversion of cashbalance itself.
                    .Parameters.AddWithValue("pCurrencyId", CurId)
                    .Parameters.AddWithValue("pErate", CurRate)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function

    '29
    '4.31
    Public Function editFreightCashBalance(ByVal uid As Int32, ByVal type As String, ByVal charge As String, ByVal DrAccountID As Int32, ByVal DrAccountItemID As Int16, ByVal CrAccountID As Int32, ByVal CrAccountItemID As Int16, ByVal drAccountName As String, ByVal crAccountName As String, ByVal DracctType As String, ByVal CracctType As String, ByVal transDesc As String) As Boolean

        ' Freight variant sent to editFreightcashbalance. It names the debit and credit accounts
        ' separately and carries no currency id or rate. Otherwise it uses the same instance
        ' fields, so cashbalance, Transdate and cashtransid must be set before the call.
        ' Exceptions return False silently.
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editFreightcashbalance"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pcashbalance", Me.cashbalance)
                    .Parameters.AddWithValue("puserid", uid)
                    .Parameters.AddWithValue("pdate", Transdate)
                    .Parameters.AddWithValue("pType", type)
                    .Parameters.AddWithValue("pcharge", charge)
                    .Parameters.AddWithValue("pDrAccountID", DrAccountID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccountItemID)
                    .Parameters.AddWithValue("pCrAccountID", CrAccountID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccountItemID)
                    .Parameters.AddWithValue("pDrAccountName", drAccountName)
                    .Parameters.AddWithValue("pCrAccountName", crAccountName)
                    .Parameters.AddWithValue("pDrAccountType", DracctType)
                    .Parameters.AddWithValue("pCrAccountType", CracctType)
                    .Parameters.AddWithValue("pBankID", Me.cashtransid)
                    .Parameters.AddWithValue("ptransactionDescription", transDesc)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function

    '2
    Public Function editPettyCashBalance(ByVal uid As Int32, ByVal type As String, ByVal charge As String, ByVal DrAccountID As Int32, ByVal DrAccountItemID As Int16, ByVal CrAccountID As Int32, ByVal CrAccountItemID As Int16, ByVal vAccountName As String, ByVal DracctType As String, ByVal CracctType As String, ByVal vEmpID As Int16, ByVal pcDetails As String, ByVal pcBehalf As String) As Boolean

        ' Petty-cash variant sent to editPettyCashbalance. It adds the employee id (Int16), the
        ' pcDetails text and the pcBehalf text to the same debit/credit and instance fields used
        ' by editCashBalance. Exceptions return False silently.
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editPettyCashbalance"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pcashbalance", Me.cashbalance)
                    .Parameters.AddWithValue("puserid", uid)
                    .Parameters.AddWithValue("pdate", Transdate)
                    .Parameters.AddWithValue("pType", type)
                    .Parameters.AddWithValue("pcharge", charge)
                    .Parameters.AddWithValue("pDrAccountID", DrAccountID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccountItemID)
                    .Parameters.AddWithValue("pCrAccountID", CrAccountID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccountItemID)
                    .Parameters.AddWithValue("pAccountName", vAccountName)
                    .Parameters.AddWithValue("pDrAccountType", DracctType)
                    .Parameters.AddWithValue("pCrAccountType", CracctType)
                    .Parameters.AddWithValue("pBankID", Me.cashtransid)
                    .Parameters.AddWithValue("pEmployeeID", vEmpID)
                    .Parameters.AddWithValue("pDetails", pcDetails)
                    .Parameters.AddWithValue("pBehalf", pcBehalf)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Parameterless overload that updates through editcashbalance using only cashtransid and
    ''' cashbalance, so those two properties must be set first. Any exception returns False without
    ''' a message.
    ''' </summary>
    Public Function editCashBalance() As Boolean

        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editcashbalance"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pcashtransid", Me.cashtransid)
                    .Parameters.AddWithValue("pcashbalance", Me.cashbalance)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Deletes through deletecashbalance by cashtransid and returns the row count reported by
    ''' ExecuteNonQuery. A result of 0 can mean an error (shown in a message box), a failed connect,
    ''' or no matching row.
    ''' </summary>
    Public Function deletecashbalance() As Integer

        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletecashbalance"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pcashtransid", Me.cashtransid)
                    ' The count is returned straight from the Try, and the Finally block still
                    ' closes the connection afterwards.
                    Return .ExecuteNonQuery()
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
