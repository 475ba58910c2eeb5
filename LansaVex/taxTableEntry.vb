' Holds one tax line of a tax table (name, value, levy flag, and the account and account item it
' posts to) and moves it to and from MySQL. Inserts, edits, deletes and table loads call stored
' procedures, while the keyword search builds a parameterised SELECT on taxTableEntrys. Every
' database method runs only when connect() returns True, uses the shared _cn, and closes it in
' Finally, so each call leaves that connection closed. Errors are shown in a message box and
' returned as False, 0 or Nothing instead of being thrown.
Imports MySql.Data.MySqlClient
Imports System.Globalization

<Serializable()> Public Class taxTableEntry
    Private _taxID As Integer
    Private _taxName As String
    Private _taxTable As taxtable
    Private _taxValue As Decimal
    Private _Levy As Boolean
    Private _accountItem As accountItem
    Private _account As account
    ''' <summary>
    ''' Fixed en-US TextInfo used only by the withholding overload of addtaxTableEntry, so
    ''' title-casing does not depend on the machine's regional settings.
    ''' </summary>
    Dim titlecase As TextInfo = New CultureInfo("en-US", False).TextInfo
    Public Property Account() As account
        Get
            Return _account
        End Get
        Set(ByVal value As account)
            _account = value
        End Set
    End Property
    Public Property accountItem() As accountItem
        Get
            Return _accountItem
        End Get
        Set(ByVal value As accountItem)
            _accountItem = value
        End Set
    End Property
    Public Property taxID() As Integer
        Get
            Return _taxID
        End Get
        Set(ByVal value As Integer)
            _taxID = value
        End Set
    End Property
    Property taxName() As String
        Get
            Return _taxName
        End Get
        Set(ByVal value As String)
            _taxName = value
        End Set
    End Property
    ReadOnly Property taxCombo() As String
        Get
            Return _taxName
        End Get
    End Property
    Property taxTable() As taxtable
        Get
            Return _taxTable
        End Get
        Set(ByVal value As taxtable)
            _taxTable = value
        End Set
    End Property
    Property taxValue() As Decimal
        Get
            Return _taxValue
        End Get
        Set(ByVal value As Decimal)
            _taxValue = value
        End Set
    End Property

    Public Property Levy As Boolean
        Get
            Return _Levy
        End Get
        Set(value As Boolean)
            _Levy = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional, so New taxTableEntry() gives id 0, an empty name, zero value, no
    ''' table, account or item, and Levy False. The select methods call this positionally, so the
    ''' parameter order must stay in step with them.
    ''' </summary>
    Sub New(Optional ByVal ptaxID As Integer = 0, Optional ByVal ptaxName As String = "", Optional ByVal ptaxTable As taxtable = Nothing, Optional ByVal ptaxValue As Decimal = 0, Optional pAccount As account = Nothing, Optional paccountItem As accountItem = Nothing, Optional pLevy As Boolean = False)
        taxID = ptaxID
        taxName = ptaxName
        taxTable = ptaxTable
        taxValue = ptaxValue
        accountItem = paccountItem
        Account = pAccount
        Levy = pLevy
    End Sub
    ''' <summary>
    ''' Account, accountItem and taxTable must all be set, because their ids are read directly; a
    ''' Nothing one raises an exception that is caught, shown and returned as False. If connect()
    ''' fails, no Return is reached and the Boolean default False comes back. The name is sent as
    ''' typed.
    ''' </summary>
    Function addtaxTableEntry() As Boolean
        Dim cmd = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addtaxTableEntry"
                    .Parameters.AddWithValue("ptaxName", taxName)
                    .Parameters.AddWithValue("ptaxValue", taxValue)
                    .Parameters.AddWithValue("pAccountId", Account.accountId)
                    .Parameters.AddWithValue("pAccountItemId", accountItem.AccountItemId)
                    .Parameters.AddWithValue("ptaxTableID", taxTable.taxTableID)
                    .Parameters.AddWithValue("pLevy", Levy)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' cmd.Connection is the shared _cn, so this closes it for every caller; Finally still
            ' runs after the Return True above.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Insert for the multicurrency withholding procedure: adds the wht amount, title-cases the
    ''' name ("vat on imports" becomes "Vat On Imports") and sends no Levy. A missing taxTable is
    ''' allowed here; Account and accountItem must still be set.
    ''' </summary>
    Function addtaxTableEntry(ByVal wht As Decimal) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addtaxTableEntrysMulticurrencyWht"
                    .Parameters.AddWithValue("ptaxName", titlecase.ToTitleCase(taxName))
                    ' CObj gives both branches the Object type; without it the Nothing branch
                    ' would become Integer 0 and be sent as table id 0 instead of a null.
                    .Parameters.AddWithValue("ptaxTable", If(taxTable Is Nothing, Nothing, CObj(taxTable.taxTableID)))
                    .Parameters.AddWithValue("ptaxValue", taxValue)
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
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    Function searchtaxTableEntry(ByVal sql As String) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    Dim flt As String = "", subfilt As String = "", wholefilter As String = ""
                    Dim fields() As String = {"taxName", "taxTableEntrytype"}
                    Dim filt() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim paramIndex As Integer = 0
                    For Each f In filt
                        ' flt is empty for the first word and ") or (" afterwards, so groups are
                        ' joined without a leading separator; subfilt does the same for fields
                        ' within a group.
                        wholefilter += flt
                        subfilt = ""
                        For Each field In fields
                            wholefilter += subfilt + field + " like @p" & paramIndex
                            ' Words go into parameters, never into the SQL text. % and _ typed by
                            ' the user still act as LIKE wildcards. Double spaces give no empty
                            ' word; only empty input gives one, which becomes "%%" and matches
                            ' every non-null value.
                            .Parameters.AddWithValue("@p" & paramIndex, "%" & f & "%")
                            paramIndex += 1
                            subfilt = " or "
                        Next
                        flt = ") or ("
                    Next
                    wholefilter = "select * from taxTableEntrys where ((" + wholefilter + ")) order by taxTableEntrytype,taxName"
                    .CommandText = wholefilter
                    .CommandType = CommandType.Text
                    Dim objects As New ArrayList
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim obj As taxTableEntry
                    Do While dr.Read()
                        ' Only id, name, table id and value are read: the table is a stub with
                        ' just taxTableID, Account and accountItem stay Nothing and Levy is False.
                        ' A NULL in any read column fails the conversion, and the catch makes the
                        ' whole search return Nothing.
                        obj = New taxTableEntry(dr("taxID"), dr("taxName"), New taxtable(dr("taxTableID"), "", Nothing), dr("taxValue"))

                        objects.Add(obj)
                    Loop
                    dr.Close()
                    Return objects
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function


    ''' <summary>
    ''' taxTable must be set first, since its id selects the rows. Each row yields a full entry with
    ''' Levy and names; the account is built twice, for Account and inside accountItem, as separate
    ''' objects with the same id and names and category id 0.
    ''' </summary>
    Function selecttaxTableEntry() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selecttaxTableEntry"
                    .Parameters.AddWithValue("pTaxTableID", taxTable.taxTableID)
                    dr = .ExecuteReader
                    Dim objects As New ArrayList
                    Dim obj As taxTableEntry
                    Do While dr.Read()
                        obj = New taxTableEntry(dr("taxID"), dr("taxName"), New taxtable(dr("taxTableID"), "", Nothing), dr("taxValue"), New account(dr("accountID"), dr("AccountName"), "", 0, New accountcategory(0, dr("AccountCategoryName")), Nothing, "", "", 0, 0, Nothing, "", "", ""), New accountItem(dr("accountItemID"), dr("accountItemName"), "", 0, New account(dr("accountID"), dr("AccountName"), "", 0, New accountcategory(0, dr("AccountCategoryName")), Nothing, "", "", 0, 0, Nothing, "", "", ""), ""), dr("Levy"))

                        objects.Add(obj)
                    Loop
                    dr.Close()
                    Return objects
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
    ''' Same pattern as selecttaxTableEntry, but Account and accountItem hold only their ids, and
    ''' Levy is set False whatever the row holds.
    ''' </summary>
    Function selectAlltaxTableEntries() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectAlltaxTableEntries"
                    .Parameters.AddWithValue("pTaxTableID", taxTable.taxTableID)
                    dr = .ExecuteReader
                    Dim objects As New ArrayList
                    Dim obj As taxTableEntry
                    Do While dr.Read()
                        obj = New taxTableEntry(dr("taxID"), dr("taxName"), New taxtable(dr("taxTableID"), "", Nothing), dr("taxValue"), New account(dr("accountID"), "", "", 0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "", ""), New accountItem(dr("accountItemID"), "", "", 0, Nothing, ""), False)

                        objects.Add(obj)
                    Loop
                    dr.Close()
                    Return objects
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
    ''' Updates the row with this taxID from every other field; returns 1 after the procedure runs,
    ''' and 0 on error or when connect() fails (the Integer default).
    ''' </summary>
    Function edittaxTableEntry() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "edittaxTableEntry"
                    .Parameters.AddWithValue("ptaxID", taxID)
                    .Parameters.AddWithValue("ptaxName", taxName)
                    .Parameters.AddWithValue("pLevy", Levy)
                    .Parameters.AddWithValue("ptaxTableID", taxTable.taxTableID)
                    .Parameters.AddWithValue("ptaxValue", taxValue)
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
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Needs only taxID. Returns ExecuteNonQuery's count rather than a fixed 1; errors give 0.
    ''' </summary>
    Function deletetaxTableEntry() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletetaxTableEntry"
                    .Parameters.AddWithValue("ptaxID", taxID)
                    Return .ExecuteNonQuery()
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

End Class
