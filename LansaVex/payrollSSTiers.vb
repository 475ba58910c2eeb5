' Holds one contribution tier (name, tier code, percent, contribution type, account and account
' item) and reads and writes it in MySQL through stored procedures and one free-text LIKE search.
' Each database method creates its own MySqlCommand and runs only when connect() returns True. It
' then attaches the shared connection _cn, and in Finally it closes that connection and disposes
' the command. Writes send the current object's property values, so callers fill the properties
' first and then call add, edit or delete. Reads return an ArrayList of new payrollSSTiers
' objects, or Nothing when connecting fails or an error has been shown in a message box.
Imports MySql.Data.MySqlClient
Imports System.Net.Mail
<Serializable()> Public Class payrollSSTiers
    Dim titlecase As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
    Private _tierID As Integer
    Public Property tierID() As Integer
        Get
            Return _tierID
        End Get
        Set(ByVal value As Integer)
            _tierID = value
        End Set
    End Property
    Private _tierName As String
    Public Property tierName() As String
        Get
            Return _tierName
        End Get
        Set(ByVal value As String)
            _tierName = value
        End Set
    End Property
    ''' <summary>
    ''' Read-only mirror of tierName with no field of its own, so any change to tierName also shows
    ''' up here.
    ''' </summary>
    Public ReadOnly Property tierCombo() As String
        Get
            Return _tierName
        End Get
    End Property
    Private _contribution_type As contribution_type
    Public Property Contribution_type() As contribution_type
        Get
            Return _contribution_type
        End Get
        Set(ByVal value As contribution_type)
            _contribution_type = value
        End Set
    End Property
    Private _tierPercent As Decimal
    Public Property tierPercent() As Decimal
        Get
            Return _tierPercent
        End Get
        Set(ByVal value As Decimal)
            _tierPercent = value
        End Set
    End Property
    Private _accountItem As accountItem
    Public Property accountItem() As accountItem
        Get
            Return _accountItem
        End Get
        Set(ByVal value As accountItem)
            _accountItem = value
        End Set
    End Property
    Private _account As account
    Public Property Account() As account
        Get
            Return _account
        End Get
        Set(ByVal value As account)
            _account = value
        End Set
    End Property
    Private _tier As String
    Public Property Tier() As String
        Get
            Return _tier
        End Get
        Set(ByVal value As String)
            _tier = value
        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional, so New payrollSSTiers() gives ID 0, empty strings, percent 0 and
    ''' Nothing for the contribution type, account and account item. Values pass through the public
    ''' property setters rather than straight into the fields.
    ''' </summary>
    Sub New(Optional ptierID As Integer = 0, Optional ptierName As String = "", Optional pcontribution_type As contribution_type = Nothing,
            Optional ptierPercent As Decimal = 0.00, Optional pAccount As account = Nothing,
            Optional paccountItem As accountItem = Nothing, Optional pTier As String = "")
        tierID = ptierID
        tierName = ptierName
        Contribution_type = pcontribution_type
        tierPercent = ptierPercent
        accountItem = paccountItem
        Account = pAccount
        Tier = pTier

    End Sub
    ''' <summary>
    ''' Inserts this tier. Contribution_type, Account and accountItem must be set first: if any is
    ''' Nothing, reading its ID throws, the Catch shows the message and the method returns False. It
    ''' returns True once ExecuteNonQuery finishes.
    ''' </summary>
    Public Function addpayrollSSTiers() As Boolean
        Dim lcommand As New MySqlCommand
        Try
            If connect() = True Then
                With lcommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addpayrollSSTiers"
                    .Parameters.AddWithValue("ptierName", tierName)
                    .Parameters.AddWithValue("ptier", Tier)
                    .Parameters.AddWithValue("ptierPercent", tierPercent)
                    .Parameters.AddWithValue("pAccountId", Account.accountId)
                    .Parameters.AddWithValue("pAccountItemId", accountItem.AccountItemId)
                    .Parameters.AddWithValue("pcontribution_typeID", Contribution_type.ID)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Connection is assigned only inside the connect() branch, so when connecting fails it
            ' is still Nothing and nothing is closed. Otherwise the shared _cn is closed after
            ' every call, whether the call succeeded or failed.
            If lcommand.Connection IsNot Nothing Then lcommand.Connection.Close()
            lcommand.Dispose()
        End Try
        ' Reached only when connect() returns something other than True.
        Return False
    End Function
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
    ''' <summary>
    ''' Overload that calls the multicurrency procedure. It adds the wht amount as pwht.
    ''' </summary>
    Public Function addpayrollSSTiers(wht As Decimal) As Boolean
        ' Calls a different procedure that also takes pwht. Unlike the parameterless overload, it
        ' sends no ptier value and names the contribution parameter pcontribution_type. When
        ' connect() is not True, execution reaches End Function and Visual Basic returns the
        ' default Boolean, False.
        Dim lcommand As New MySqlCommand
        Try
            If connect() = True Then
                With lcommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addpayrollSSTierssMulticurrencyWht"
                    .Parameters.AddWithValue("ptierName", tierName)
                    .Parameters.AddWithValue("pcontribution_type", Contribution_type.ID)
                    .Parameters.AddWithValue("ptierPercent", tierPercent)
                    'multi currency fields
                    .Parameters.AddWithValue("pwht", wht)
                    .Parameters.AddWithValue("pAccountId", Account.accountId)
                    .Parameters.AddWithValue("paccountItemId", accountItem.AccountItemId)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If lcommand.Connection IsNot Nothing Then lcommand.Connection.Close()
            lcommand.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Free-text search over tierName and payrollSSTierstype. sql is split on spaces, and a row is
    ''' returned when any one word occurs as a substring in either column. Results are ordered by
    ''' payrollSSTierstype, then tierName.
    ''' </summary>
    Public Function searchpayrollSSTiers(ByVal sql As String) As ArrayList
        Dim lcommand As New MySqlCommand
        Try
            If connect() = True Then
                With lcommand
                    .Connection = _cn
                    Dim wordSep As String = ""
                    Dim ops As String = ""
                    Dim wherecondition As String = ""
                    Dim fieldscount As Integer = 0
                    Dim fields As String() = {"tierName", "payrollSSTierstype"}
                    ' Extra spaces are dropped. An empty string produces an empty word, which becomes "%%"
                    ' and matches every non-null value in those columns.
                    Dim searchwords As String() = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim wordindex As Integer = 0
                    For Each word In searchwords
                        wherecondition += wordSep
                        ops = ""
                        fieldscount = 0
                        For Each field In fields
                            ' For each word, one LIKE test per field is joined with " or ", all
                            ' using that word's single parameter, so word 0 yields "tierName like
                            ' @word0 or payrollSSTierstype like @word0".
                            wherecondition += ops + field + " like @word" + wordindex.ToString()
                            ops = " or "
                            fieldscount = fieldscount + 1
                        Next
                        ' Only the search word travels as a parameter value. The column names
                        ' written into the SQL text come from the fixed fields array, never from
                        ' the caller.
                        .Parameters.AddWithValue("@word" + wordindex.ToString(), "%" + word + "%")
                        wordindex = wordindex + 1
                        ' wordSep is empty for the first word, so the condition does not start with a
                        ' joiner. Every later group is preceded by ") or (".
                        wordSep = ") or ("
                    Next
                    ' For sql = "gold plan" the text becomes "select * from payrollSSTierss where
                    ' ((tierName like @word0 or payrollSSTierstype like @word0) or (tierName like
                    ' @word1 or payrollSSTierstype like @word1)) order by
                    ' payrollSSTierstype,tierName", with @word0 = "%gold%" and @word1 = "%plan%".
                    wherecondition = "select * from payrollSSTierss where ((" + wherecondition + "))" + " order by payrollSSTierstype,tierName"

                    .CommandText = wherecondition
                    .CommandType = CommandType.Text
                    Dim lstpayrollSSTiers As New ArrayList
                    Dim lreader As MySqlDataReader
                    lreader = .ExecuteReader
                    Do While lreader.Read
                        ' Objects built here leave Account and accountItem as Nothing and Tier
                        ' empty. They must be filled in before being passed to addpayrollSSTiers
                        ' or editpayrollSSTiers, which read those properties.
                        Dim payrollSSTiersx As New payrollSSTiers(CInt(lreader("tierID")), lreader("tierName"),
                                                          lreader("payrollSSTierstype"), CDec(lreader("contribution_type")), Nothing, Nothing, "")
                        lstpayrollSSTiers.Add(payrollSSTiersx)
                    Loop
                    lreader.Close()
                    Return lstpayrollSSTiers
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If lcommand.Connection IsNot Nothing Then lcommand.Connection.Close()
            lcommand.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists the tiers for the contribution type held in Contribution_type, which must be set
    ''' because only its ID is sent. Each row's contribution type carries just contributionID, while
    ''' the account and account item carry their IDs and names plus the account category name.
    ''' </summary>
    Public Function selectpayrollSSTiers() As ArrayList
        Dim lcommand As New MySqlCommand
        Try
            If connect() = True Then
                With lcommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpayrollSSTiers"
                    .Parameters.AddWithValue("pcontribution_typeID", Contribution_type.ID)
                    Dim lreader As MySqlDataReader
                    lreader = .ExecuteReader
                    Dim hold As New ArrayList
                    Do While lreader.Read
                        ' The account item gets its own account object built from the same
                        ' accountID, AccountName and AccountCategoryName columns. The tier's
                        ' Account and the item's account are therefore separate instances with
                        ' equal content, and changing one leaves the other unchanged.
                        Dim emp As New payrollSSTiers(CInt(lreader("tierID")), lreader("tierName"),
                                               New LansaVex.contribution_type(CInt(lreader("contributionID")),
                                                   "", "", False, "", CDec(0), CDec(0), False, Nothing, Nothing, False), CDec(lreader("tierPercent")),
                        New LansaVex.account(CInt(lreader("accountID")), lreader("AccountName"), "", CDec(0),
                                               New accountcategory(0, lreader("AccountCategoryName")), Nothing, "", "", CDec(0), CDec(0), Date.MinValue, "", "", ""),
                        New LansaVex.accountItem(CInt(lreader("accountItemID")), lreader("accountItemName"), "", CDec(0),
                                               New LansaVex.account(CInt(lreader("accountID")), lreader("AccountName"), "", CDec(0),
                                                   New accountcategory(0, lreader("AccountCategoryName")), Nothing, "", "", CDec(0), CDec(0), Date.MinValue, "", "", ""), ""),
                        lreader("Tier"))
                        hold.Add(emp)
                    Loop
                    lreader.Close()
                    Return hold
                End With
            End If

        Catch ex As Exception
            ' This Catch has no Return, so after the message and Finally, control reaches the
            ' Return Nothing below, giving the same result as the other readers.
            MsgBox(ex.Message)
        Finally
            If lcommand.Connection IsNot Nothing Then lcommand.Connection.Close()
            lcommand.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists every tier with no filter. The contribution type, account and account item are stubs
    ''' carrying only their IDs. That is enough for editpayrollSSTiers, which sends only IDs, but it
    ''' gives no names to display.
    ''' </summary>
    Public Function selectAllpayrollSSTiers() As ArrayList
        Dim lcommand As New MySqlCommand
        Try
            If connect() = True Then
                With lcommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectAllpayrollSSTiers"
                    Dim lreader As MySqlDataReader
                    lreader = .ExecuteReader
                    Dim hold As New ArrayList
                    Do While lreader.Read
                        Dim emp As New payrollSSTiers(CInt(lreader("tierID")), lreader("tierName"),
                                               New LansaVex.contribution_type(CInt(lreader("contributionID")),
                                                   "", "", False, "", CDec(0), CDec(0), False, Nothing, Nothing, False), CDec(lreader("tierPercent")),
                        New LansaVex.account(CInt(lreader("accountID")), "", "", CDec(0), Nothing, Nothing, "", "", CDec(0), CDec(0), Date.MinValue, "", "", ""),
                        New LansaVex.accountItem(CInt(lreader("accountItemID")), "", "", CDec(0), Nothing, ""),
                        lreader("Tier"))
                        hold.Add(emp)
                    Loop
                    lreader.Close()
                    Return hold
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If lcommand.Connection IsNot Nothing Then lcommand.Connection.Close()
            lcommand.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Updates the row identified by tierID with every current property value, under the same
    ''' Nothing precondition as the add methods. It returns 1 when ExecuteNonQuery completes,
    ''' whatever number of rows that reports, and 0 when connecting fails or an error is shown.
    ''' </summary>
    Public Function editpayrollSSTiers() As Integer
        Dim lcommand As New MySqlCommand
        Try
            If connect() = True Then
                With lcommand

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editpayrollSSTiers"
                    .Parameters.AddWithValue("ptierID", tierID)
                    .Parameters.AddWithValue("ptier", Tier)
                    .Parameters.AddWithValue("ptierName", tierName)
                    .Parameters.AddWithValue("pcontribution_typeID", Contribution_type.ID)
                    .Parameters.AddWithValue("ptierPercent", tierPercent)
                    .Parameters.AddWithValue("pAccountId", Account.accountId)
                    .Parameters.AddWithValue("paccountItemId", accountItem.AccountItemId)
                    .ExecuteNonQuery()
                End With
                Return 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If lcommand.Connection IsNot Nothing Then lcommand.Connection.Close()
            lcommand.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Deletes by tierID alone and returns ExecuteNonQuery's own result. Errors show an exclamation
    ''' message box and give 0, as does a failed connect().
    ''' </summary>
    Public Function deletepayrollSSTiers() As Integer
        Dim lcommand As New MySqlCommand
        Try
            If connect() = True Then
                With lcommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure

                    .CommandText = "deletepayrollSSTiers"
                    .Parameters.AddWithValue("ptierID", tierID)
                    Return .ExecuteNonQuery
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If lcommand.Connection IsNot Nothing Then lcommand.Connection.Close()
            lcommand.Dispose()
        End Try
        Return 0
    End Function

End Class
