' Holds one charge record (names, type, tax flags, rates and currency, linked account and account
' item, inventory and billing fields) together with the MySQL calls that add, edit, merge, delete
' and list charges. Each database method builds a MySqlCommand on the shared connection _cn once
' connect() returns True, fills parameters from the current instance's properties, and closes the
' connection and disposes the command in Finally. Read methods turn each result row into a new
' charge through the long positional constructor, so the argument position alone decides which
' column lands in which property, and they hand back an ArrayList of those charges. Errors are
' shown with MsgBox and reported as False, 0 or Nothing instead of being rethrown. The add and
' edit methods dereference nested objects such as RateCurrency, Account or taxTable, so a caller
' has to set those before calling.
Imports MySql.Data.MySqlClient
Imports System.Globalization
''' <summary>
''' Marks the type for .NET serialization, which covers every instance field declared below,
''' titlecase included.
''' </summary>
<Serializable>
Public Class charge
    Private _chargeid As Integer
    ''' <summary>
    ''' Stored as given. Only the type getter lowercases it, while chargecombo reads this raw field
    ''' directly.
    ''' </summary>
    Private _type As String
    ''' <summary>
    ''' Only assigned through the chargename setter, which uppercases, so this field is uppercase
    ''' whenever it has been set.
    ''' </summary>
    Private _name As String
    ''' <summary>
    ''' Sent as ptaxable. The constructor's default of Nothing makes it 0.
    ''' </summary>
    Private _taxable As Short
    Private _taxTable As taxtable
    Private _chargeRate As Decimal
    ''' <summary>
    ''' Sent only by addcharge() as pChargeRate40FT. Every read method passes Nothing for the
    ''' matching constructor argument, so charges loaded here carry 0.
    ''' </summary>
    Private _chargeRate40FT As Decimal
    Private _rateCurrency As freightcurrency
    ''' <summary>
    ''' Set from the percent column only by selectwhtPercent. The add and edit methods take wht as a
    ''' separate argument and never read this field.
    ''' </summary>
    Private _wihtax As Decimal
    Private _unitmeasure As chargeunitmeasure
    Private _accountItem As accountItem
    Private _account As account
    ''' <summary>
    ''' Most read methods fill this from the UnitMeasure column (twelfth constructor argument).
    ''' addcharge(wht), addProductcharge and editcharge(oldname, wht) send it as PUnit or pUnit.
    ''' </summary>
    Private _unit As String
    ''' <summary>
    ''' Kept apart from _type. selectProductcharges and selectBillcharges fill it from the CType
    ''' column, and addProductcharge sends it as pChargetype.
    ''' </summary>
    Private _chargeType As String
    ''' <summary>
    ''' Only addProductcharge reads it, and it needs Qty, CostPrice, SaleAccount and CostAccount to
    ''' be set.
    ''' </summary>
    Private _inventory As inventory
    ''' <summary>
    ''' Only selectProductcharges and selectBillcharges populate this, through the fourteenth
    ''' constructor argument.
    ''' </summary>
    Public Property Inventory As inventory
        Get
            Return _inventory
        End Get
        Set(value As inventory)
            _inventory = value
        End Set
    End Property

    ''' <summary>
    ''' Auto-property with no backing field above. addcharge(wht) and editcharge(oldname, wht) read
    ''' both its AccountItemId and its Account.accountId, so the item and its nested account must
    ''' both be set for those calls.
    ''' </summary>
    Public Property BillableAccountItem As accountItem
    ''' <summary>
    ''' Filled only by YearlyIncomeByPeriod from the Yrclrd column. No method here sends it to the
    ''' database.
    ''' </summary>
    Public Property YearCleared As String
    Public Property ChargeType As String
        Get
            Return _chargeType
        End Get
        Set(value As String)
            _chargeType = value
        End Set
    End Property

    ''' <summary>
    ''' Read only by addcharge1 as pUnitMeasureId. Every read method passes Nothing in the ninth
    ''' constructor position, so it must be assigned before addcharge1 is called.
    ''' </summary>
    Public Property Unitmeasure As chargeunitmeasure
        Get
            Return _unitmeasure
        End Get
        Set(value As chargeunitmeasure)
            _unitmeasure = value
        End Set
    End Property

    Public Property Unit As String
        Get
            Return _unit
        End Get
        Set(value As String)
            _unit = value
        End Set
    End Property

    Public Property Account As account
        Get
            Return _account
        End Get
        Set(value As account)
            _account = value
        End Set
    End Property

    ''' <summary>
    ''' addcharge(wht), addcharge1, addProductcharge and two editcharge overloads send its
    ''' AccountItemId.
    ''' </summary>
    Public Property accountItem As accountItem
        Get
            Return _accountItem
        End Get
        Set(value As accountItem)
            _accountItem = value
        End Set
    End Property


    Public Property chargeid As Integer
        Get
            Return _chargeid
        End Get
        Set(value As Integer)
            _chargeid = value
        End Set
    End Property

    ''' <summary>
    ''' The getter lowercases, so a charge built with type "C" reports "c" and sends "c" as ptype.
    ''' Reading it requires _type to be non-null, which the constructor's "" default provides.
    ''' </summary>
    Public Property type() As String
        Get
            Return _type.ToLower
        End Get
        Set(ByVal value As String)
            _type = value
        End Set
    End Property

    ''' <summary>
    ''' The name is uppercased both when stored and when read, so "port fee" becomes "PORT FEE". The
    ''' setter calls ToUpper on the incoming value, so assigning Nothing raises
    ''' NullReferenceException.
    ''' </summary>
    Public Property chargename() As String
        Get
            Return _name.ToUpper
        End Get
        Set(ByVal value As String)
            _name = value.ToUpper
        End Set
    End Property

    ''' <summary>
    ''' Display text built from the raw fields with "  |  " between them. Name "PORT FEE" and type
    ''' "C" give "PORT FEE  |  C", and unlike the type getter the type part keeps its stored case.
    ''' </summary>
    Public ReadOnly Property chargecombo() As String
        Get
            Return _name & "  |  " & _type
        End Get
    End Property

    Public Property taxable As Short
        Get
            Return _taxable
        End Get
        Set(value As Short)
            _taxable = value
        End Set
    End Property

    Public Property taxTable As taxtable
        Get
            Return _taxTable
        End Get
        Set(value As taxtable)
            _taxTable = value
        End Set
    End Property

    ''' <summary>
    ''' Read methods put the rate column here, substituting 1 when it is NULL. YearlyIncomeByPeriod
    ''' stores the IncomeAmount column here instead.
    ''' </summary>
    Public Property chargeRate As Decimal
        Get
            Return _chargeRate
        End Get
        Set(value As Decimal)
            _chargeRate = value
        End Set
    End Property

    Public Property wihtax As Decimal
        Get
            Return _wihtax
        End Get
        Set(value As Decimal)
            _wihtax = value
        End Set
    End Property

    ''' <summary>
    ''' Every add and edit method sends RateCurrency.freightcurrencyid, and so does
    ''' selectRateChargesbyCurrency, so it must not be Nothing there. Several readers (product,
    ''' bill, transport, general, rate lists) leave it Nothing.
    ''' </summary>
    Public Property RateCurrency As freightcurrency
        Get
            Return _rateCurrency
        End Get
        Set(value As freightcurrency)
            _rateCurrency = value
        End Set
    End Property

    Public Property ChargeRate40FT As Decimal
        Get
            Return _chargeRate40FT
        End Get
        Set(value As Decimal)
            _chargeRate40FT = value
        End Set
    End Property

    ''' <summary>
    ''' Filled only by selectAllcharges, selectBillableCharges, its async twin and
    ''' selectExpenseCharges(Integer). Sent as pBillable by addcharge(wht) and editcharge(oldname,
    ''' wht).
    ''' </summary>
    Public Property Billable As Boolean
    ''' <summary>
    ''' Its ChargeCategoryid is sent by addcharge(wht) and editcharge(oldname, wht).
    ''' selectAllcharges, selectBillableCharges and selectBillableChargesAsync are the readers that
    ''' fill it.
    ''' </summary>
    Public Property Category As ChargeCategory

    ''' <summary>
    ''' Uses en-US casing rules with useUserOverride False, so title-casing ignores the machine's
    ''' regional overrides. It is applied to the name by both addcharge overloads and by all four
    ''' editcharge overloads.
    ''' </summary>
    Dim titlecase As TextInfo = New CultureInfo("en-US", False).TextInfo

    ''' <summary>
    ''' Every parameter is optional, and the readers below pass arguments by position, so inserting
    ''' or reordering a parameter silently shifts columns into other properties. Nothing for Short,
    ''' Decimal or Boolean means 0, 0D or False, and Nothing for a class type leaves that property
    ''' unset. Assignments go through the property setters, so pname is uppercased on the way in and
    ''' must not be Nothing.
    ''' </summary>
    Sub New(Optional ByVal pchargeid As Integer = 0,
            Optional ByVal pname As String = "",
            Optional ByVal ptype As String = "",
            Optional ByVal ptaxable As Short = Nothing,
            Optional ByVal pchargeRate As Decimal = Nothing,
            Optional ByVal prateCurrency As freightcurrency = Nothing,
            Optional ByVal pWhTax As Decimal = Nothing,
            Optional ByVal ptaxTable As taxtable = Nothing,
            Optional ByVal pchargeMeasure As chargeunitmeasure = Nothing,
            Optional ByVal paccountItem As accountItem = Nothing,
            Optional ByVal pAccount As account = Nothing,
            Optional ByVal pUnit As String = "",
            Optional ByVal pChargeType As String = "",
            Optional ByVal pInventory As inventory = Nothing,
            Optional ByVal pchargeRate40FT As Decimal = Nothing,
            Optional ByVal pBillableAccountItem As accountItem = Nothing,
            Optional pYearCleared As String = "",
            Optional ByVal pBillable As Boolean = False,
            Optional ByVal pCategory As ChargeCategory = Nothing)
        ' The order of these assignments is not significant: each setter only stores its value,
        ' except chargename, which also uppercases it.
        chargeid = pchargeid
        type = ptype
        chargename = pname
        taxable = ptaxable
        chargeRate = pchargeRate
        RateCurrency = prateCurrency
        wihtax = pWhTax
        Unitmeasure = pchargeMeasure
        Me.accountItem = paccountItem
        Account = pAccount
        taxTable = ptaxTable
        Unit = pUnit
        ChargeType = pChargeType
        Inventory = pInventory
        ChargeRate40FT = pchargeRate40FT
        BillableAccountItem = pBillableAccountItem
        YearCleared = pYearCleared
        Billable = pBillable
        Category = pCategory
    End Sub
    ''' <summary>
    ''' Inserts through addchargesMulticurrency with the title-cased name, type, taxable, both rates
    ''' and the currency id. It sends no tax table, account or wht. It returns True once
    ''' ExecuteNonQuery completes and False after an exception. When connect() returns False the
    ''' function ends without a Return and so yields the Boolean default False.
    ''' </summary>
    Public Function addcharge() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addchargesMulticurrency"
                    .Parameters.AddWithValue("pname", titlecase.ToTitleCase(chargename))
                    .Parameters.AddWithValue("ptype", type)
                    .Parameters.AddWithValue("ptaxable", taxable)
                    .Parameters.AddWithValue("pchargerate", chargeRate)
                    .Parameters.AddWithValue("pChargeRate40FT", ChargeRate40FT)
                    ' A Nothing RateCurrency throws here. The Catch turns that into a message box
                    ' and False, and nothing is written.
                    .Parameters.AddWithValue("prateCurrencyid", RateCurrency.freightcurrencyid)

                    .ExecuteNonQuery()
                    ' Returning from inside Try still runs Finally, so the connection is closed
                    ' before the caller sees True.
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Connection stays Nothing when connect() returned False, and this check skips the
            ' close in that case. Otherwise _cn is closed after every call, whether the command
            ' succeeded or threw.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Function
    ''' <summary>
    ''' Fuller insert through addchargesNew. It adds the tax table, the wht argument, account,
    ''' account item, unit, the billable account item and its account, the billable flag and the
    ''' category. Every nested object it dereferences (taxTable, RateCurrency, Account, accountItem,
    ''' BillableAccountItem.Account, Category) must be set, otherwise the resulting exception yields
    ''' False.
    ''' </summary>
    Public Function addcharge(ByVal wht As Decimal) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addchargesNew"
                    .Parameters.AddWithValue("pname", titlecase.ToTitleCase(chargename))
                    .Parameters.AddWithValue("ptype", type)
                    .Parameters.AddWithValue("ptaxable", taxable)
                    .Parameters.AddWithValue("ptaxTableID", taxTable.taxTableID)
                    .Parameters.AddWithValue("pchargerate", chargeRate)
                    .Parameters.AddWithValue("prateCurrencyid", RateCurrency.freightcurrencyid)
                    .Parameters.AddWithValue("pwht", wht)
                    .Parameters.AddWithValue("pAccountId", Account.accountId)
                    .Parameters.AddWithValue("paccountItemId", accountItem.AccountItemId)
                    .Parameters.AddWithValue("PUnit", Unit)
                    ' Reaches two levels deep: both BillableAccountItem and its Account must be
                    ' non-null.
                    .Parameters.AddWithValue("pBillableAccountId", BillableAccountItem.Account.accountId)
                    .Parameters.AddWithValue("pBillableaccountItemId", BillableAccountItem.AccountItemId)
                    .Parameters.AddWithValue("pBillable", Billable)
                    .Parameters.AddWithValue("pCategoryId", Category.ChargeCategoryid)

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
    ''' Loads charges from selectFixedAssetCharges with id, name, type, tax-table id, account item
    ''' and account filled, and the tax table gets an empty name. No rows gives an empty list.
    ''' Failure, or connect() returning False, gives Nothing.
    ''' </summary>
    Public Function selectFixedAssetCharges() As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectFixedAssetCharges"
                    rd = .ExecuteReader
                    Dim b As New ArrayList
                    While rd.Read
                        ' Positions four to seven (taxable, rate, currency, wht) and nine (unit
                        ' measure) are Nothing, so taxable and rate come out 0 and the currency
                        ' stays unset.
                        Dim s As New charge(rd("chargeid"), rd("chargename"), rd("chargetype"), Nothing, Nothing, Nothing, Nothing,
                                            New taxtable(rd("TaxTableID"), "", Nothing),
                                            Nothing,
                                            New accountItem(rd("accountItemId"), rd("accountItemName"), ""),
                                            New account(rd("accountid"), rd("accountName"), rd("accountType")), rd("CType"))
                        b.Add(s)
                    End While
                    rd.Close()
                    Return b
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
    ''' Inserts through addchargesMulticurrencyWht. The name is sent as stored (uppercase, not
    ''' title-cased), taxable is not sent, and the unit-measure id is included. It shares the
    ''' True/False/default-False return pattern of addcharge.
    ''' </summary>
    Public Function addcharge1(ByVal wht As Decimal) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addchargesMulticurrencyWht"
                    ' Unlike the addcharge overloads, no titlecase conversion is applied, so "PORT
                    ' FEE" is sent as is.
                    .Parameters.AddWithValue("pname", chargename)
                    .Parameters.AddWithValue("ptype", type)
                    .Parameters.AddWithValue("ptaxTableID", taxTable.taxTableID)
                    .Parameters.AddWithValue("pchargerate", chargeRate)
                    .Parameters.AddWithValue("prateCurrencyid", RateCurrency.freightcurrencyid)
                    .Parameters.AddWithValue("pwht", wht)
                    .Parameters.AddWithValue("pUnitMeasureId", Unitmeasure.chargeunitmeasureid)
                    .Parameters.AddWithValue("pAccountId", Account.accountId)
                    .Parameters.AddWithValue("paccountItemId", accountItem.AccountItemId)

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
    ''' Inserts a product-type charge through addProductType, adding the inventory quantity, cost
    ''' price and the sale and cost account ids to the usual fields. selectProductcharges fills
    ''' Inventory and both its accounts but leaves RateCurrency Nothing, so RateCurrency has to be
    ''' assigned before this call.
    ''' </summary>
    Public Function addProductcharge() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addProductType"
                    .Parameters.AddWithValue("pname", chargename)
                    .Parameters.AddWithValue("ptype", type)
                    .Parameters.AddWithValue("ptaxTableID", taxTable.taxTableID)
                    .Parameters.AddWithValue("pchargerate", chargeRate)
                    .Parameters.AddWithValue("prateCurrencyid", RateCurrency.freightcurrencyid)
                    .Parameters.AddWithValue("ptaxable", taxable)
                    .Parameters.AddWithValue("pUnit", Unit)
                    .Parameters.AddWithValue("pAccountId", Account.accountId)
                    .Parameters.AddWithValue("paccountItemId", accountItem.AccountItemId)
                    .Parameters.AddWithValue("pChargetype", ChargeType)
                    .Parameters.AddWithValue("pQty", Inventory.Qty)
                    .Parameters.AddWithValue("pCostPrice", Inventory.CostPrice)
                    .Parameters.AddWithValue("pSaleAccountID", Inventory.SaleAccount.accountId)
                    .Parameters.AddWithValue("pCostAccountID", Inventory.CostAccount.accountId)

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
    ''' Free-text search over the charges table: each space-separated word is matched with LIKE
    ''' against chargename and chargetype, and a row matches if any word matches either column. The
    ''' reader keeps only id, name, type and taxable. It returns Nothing on failure or when
    ''' connect() is False.
    ''' </summary>
    Public Function searchcharge(ByVal sql As String) As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    ' groupOper is empty before the first word and ") or (" afterwards, and it
                    ' closes one word's group and opens the next.
                    Dim groupOper As String = ""
                    Dim oper As String = ""
                    Dim l As String = ""
                    ' The columns each word is tested against. Adding a column here adds one more
                    ' "or" test per word, all using that word's parameter.
                    Dim arr As String() = {"chargename", "chargetype"}
                    ' Splits on single spaces only. "port  fee" (two spaces) yields an empty
                    ' middle word whose pattern "%%" matches every row with a non-null name or
                    ' type. An empty sql gives one empty word, so the search returns all such
                    ' charges.
                    Dim list As String() = sql.Split(New [Char]() {" "(0)})
                    Dim i As Integer = 0
                    For Each v As String In list
                        l = l & groupOper
                        oper = ""
                        For Each a As String In arr
                            l = l & oper
                            ' Each word gets its own placeholder @p0, @p1 and so on, reused for
                            ' both columns. The words travel as parameter values rather than
                            ' inside the SQL text.
                            l = l & a & " like @p" & i
                            oper = " or "
                        Next
                        ' Wraps the word in % so it matches anywhere in the column: "fee" becomes
                        ' "%fee%". A % or _ typed by the user keeps its LIKE meaning.
                        .Parameters.AddWithValue("@p" & i, "%" & v & "%")
                        i += 1
                        ' Set after the first word, so the first group is not preceded by an
                        ' operator.
                        groupOper = ") or ("
                    Next
                    ' For sql "port fee" this produces: select * from charges where ((chargename
                    ' like @p0 or chargetype like @p0) or (chargename like @p1 or chargetype like
                    ' @p1)) order by chargetype,chargename, with @p0 = "%port%" and @p1 = "%fee%".
                    l = "select * from charges where ((" & l & ")) order by chargetype,chargename"
                    .CommandText = l
                    .CommandType = CommandType.Text
                    Dim b As New ArrayList
                    rd = .ExecuteReader
                    While rd.Read
                        ' Only the first four constructor arguments are used, so rate, currency
                        ' and accounts stay at their defaults.
                        Dim s As New charge(rd("ChargeId"), rd("chargename"), rd("chargetype"), rd("taxable"))
                        b.Add(s)
                    End While
                    rd.Close()
                    Return b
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
    ''' Lists the rows of the selectcharge procedure with id, name, type and taxable only. Its Catch
    ''' has no Return, so a failure falls through Finally to the closing Return Nothing.
    ''' </summary>
    Public Function selectcharge12() As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectcharge"
                    rd = .ExecuteReader
                    Dim b As New ArrayList
                    While rd.Read
                        Dim s As New charge(rd("chargeid"), rd("chargename"), rd("chargetype"), rd("taxable"))
                        b.Add(s)
                    End While
                    rd.Close()
                    Return b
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
    ''' Calls YearlyIncomeByPeriod with the two dates and reuses charge as a report row.
    ''' IncomeAmount becomes chargeRate (fifth argument) and Yrclrd becomes YearCleared (seventeenth
    ''' argument); everything else keeps its default.
    ''' </summary>
    Public Function YearlyIncomeByPeriod(dt1 As Date, dt2 As Date) As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "YearlyIncomeByPeriod"
                    .Parameters.AddWithValue("pDate1", dt1)
                    .Parameters.AddWithValue("pDate2", dt2)
                    rd = .ExecuteReader
                    Dim b As New ArrayList
                    While rd.Read
                        ' Positions three and twelve to sixteen are blank or Nothing, so type is
                        ' "" and the unit, charge type, inventory, 40FT rate and billable item are
                        ' empty.
                        Dim s As New charge(rd("chargeid"), rd("ChargeName"), "", Nothing, rd("IncomeAmount"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, rd("Yrclrd"))
                        b.Add(s)
                    End While
                    rd.Close()
                    Return b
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
    ''' Sends the id to keep and the id to delete to mergeCharges. Which rows are moved or removed
    ''' is decided inside that procedure. True means it completed, and False means an exception was
    ''' shown. The connect()-False case yields the default False.
    ''' </summary>
    Public Function MergeCharges(ByVal pKeepID As Integer, ByVal pDeleteID As Integer) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "mergeCharges"
                    .Parameters.AddWithValue("pChargeToKeepID", pKeepID)
                    .Parameters.AddWithValue("pChargeToDeleteID", pDeleteID)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Clears the parameters before the command is disposed. This runs on success, on
            ' failure and on the early Return alike.
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Plain-text query for every row of charges, with no filter and no ORDER BY, so row order is
    ''' whatever the server returns. Only id, name, type and taxable are mapped.
    ''' </summary>
    Public Function selectAlcharges() As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from charges"
                    rd = .ExecuteReader
                    Dim b As New ArrayList
                    While rd.Read
                        Dim s As New charge(rd("chargeid"), rd("chargename"), rd("chargetype"), rd("taxable"))
                        b.Add(s)
                    End While
                    rd.Close()
                    Return b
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
    ''' The most complete reader. Besides rate, currency, tax table, unit and billable flag, it
    ''' fills BillableAccountItem from the Billaccount columns and Category from CategoryId and
    ''' ChargeCategoryName. The account item's nested account and the Account property are two
    ''' separate account objects built from the same accountID, accountname and accounttype columns.
    ''' </summary>
    Public Function selectAllcharges(curId) As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectcompanycharges"
                    rd = .ExecuteReader
                    Dim b As New ArrayList
                    While rd.Read
                        ' A NULL rate becomes 1, otherwise the column value is used: a stored
                        ' 25.50 gives chargeRate 25.50. IIf evaluates both branches, which is
                        ' harmless here because reading the column again just returns the same
                        ' value.
                        Dim s As New charge(rd("chargeid"), rd("chargename"), rd("chargetype"), rd("taxable"), IIf(rd("rate") Is DBNull.Value, 1, rd("rate")), New freightcurrency(rd("freightcurrencyid"), "", Nothing, rd("Currencysymbol")),
                                            Nothing, New taxtable(rd("TaxtableID"), rd("TaxTableName"), Nothing),
                                            Nothing,
                                            New accountItem(rd("accountItemID"), rd("accountItemName"), "", Nothing,
                                                            New account(rd("accountID"), rd("accountname"), rd("accounttype")), ""),
                                            New account(rd("accountID"), rd("accountname"), rd("accounttype")),
                                            rd("UnitMeasure"), "", Nothing, Nothing,
                                            New accountItem(rd("BillaccountItemId"), rd("BillaccountItemName"), "", Nothing,
                                                            New account(rd("BillaccountId"), rd("BillaccountName"), rd("BillaccountType")), ""), "",
                                            rd("Billable"), New ChargeCategory(rd("CategoryId"), rd("ChargeCategoryName")))
                        b.Add(s)
                    End While
                    rd.Close()
                    Return b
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
    ''' Same row mapping as selectAllcharges, but from selectBillableCharges and with the sixteenth
    ''' argument Nothing, so BillableAccountItem stays unset on these charges. addcharge(wht) and
    ''' editcharge(oldname, wht) need it.
    ''' </summary>
    Public Function selectBillableCharges() As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectBillableCharges"
                    rd = .ExecuteReader
                    Dim b As New ArrayList
                    While rd.Read
                        Dim s As New charge(rd("chargeid"), rd("chargename"), rd("chargetype"), rd("taxable"), IIf(rd("rate") Is DBNull.Value, 1, rd("rate")), New freightcurrency(rd("freightcurrencyid"), "", Nothing, rd("Currencysymbol")),
                                            Nothing, New taxtable(rd("TaxtableID"), rd("TaxTableName"), Nothing),
                                            Nothing,
                                            New accountItem(rd("accountItemID"), rd("accountItemName"), "", Nothing,
                                                            New account(rd("accountID"), rd("accountname"), rd("accounttype")), ""),
                                            New account(rd("accountID"), rd("accountname"), rd("accounttype")),
                                            rd("UnitMeasure"), "", Nothing, Nothing, Nothing, "",
                                            rd("Billable"), New ChargeCategory(rd("CategoryId"), rd("ChargeCategoryName")))
                        b.Add(s)
                    End While
                    rd.Close()
                    Return b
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
    ''' Calls the selectCompanyCharges procedure with no parameters. Each row becomes a charge with
    ''' rate, currency, tax table, account item, account and unit (twelfth argument), but no billing
    ''' fields or category.
    ''' </summary>
    Public Function selectCompanyChargesByCurrencyId() As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectCompanyCharges"
                    rd = .ExecuteReader
                    Dim b As New ArrayList
                    While rd.Read
                        Dim s As New charge(rd("chargeid"), rd("chargename"), rd("chargetype"), rd("taxable"), IIf(rd("rate") Is DBNull.Value, 1, rd("rate")), New freightcurrency(rd("freightcurrencyid"), "", Nothing, rd("Currencysymbol")),
                                            Nothing, New taxtable(rd("TaxtableID"), rd("TaxTableName"), Nothing),
                                            Nothing,
                                            New accountItem(rd("accountItemID"), rd("accountItemName"), ""),
                                            New account(rd("accountID"), rd("accountname"), rd("accounttype")), rd("UnitMeasure"))
                        b.Add(s)
                    End While
                    rd.Close()
                    Return b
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
    ''' Same mapping as selectCompanyChargesByCurrencyId, applied to the rows of
    ''' selectCompanyWarehouseCharges.
    ''' </summary>
    Public Function selectCompanyWarehouseCharges() As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectCompanyWarehouseCharges"
                    rd = .ExecuteReader
                    Dim b As New ArrayList
                    While rd.Read
                        Dim s As New charge(rd("chargeid"), rd("chargename"), rd("chargetype"), rd("taxable"), IIf(rd("rate") Is DBNull.Value, 1, rd("rate")), New freightcurrency(rd("freightcurrencyid"), "", Nothing, rd("Currencysymbol")),
                                            Nothing, New taxtable(rd("TaxtableID"), rd("TaxTableName"), Nothing),
                                            Nothing,
                                            New accountItem(rd("accountItemID"), rd("accountItemName"), ""),
                                            New account(rd("accountID"), rd("accountname"), rd("accounttype")), rd("UnitMeasure"))
                        b.Add(s)
                    End While
                    rd.Close()
                    Return b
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
    ''' Looks up this instance's chargeid and returns a new charge rather than updating this one.
    ''' Each row read overwrites s, so if several rows come back the last one wins, and with no rows
    ''' the result is Nothing. The currency here also receives the ExchangeRate column as its third
    ''' constructor argument.
    ''' </summary>
    Public Function selectchargesObject() As charge
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectcompanychargesbyChargeID"
                    .Parameters.AddWithValue("pChargeID", chargeid)
                    rd = .ExecuteReader
                    Dim s As charge = Nothing
                    While rd.Read
                        s = New charge(rd("chargeid"), rd("chargename"), rd("chargetype"), rd("taxable"), IIf(rd("rate") Is DBNull.Value, 1, rd("rate")), New freightcurrency(rd("freightcurrencyid"), "", rd("ExchangeRate"), rd("Currencysymbol")),
                                            Nothing, New taxtable(rd("TaxtableID"), rd("TaxTableName"), Nothing),
                                            Nothing,
                                            New accountItem(rd("accountItemID"), rd("accountItemName"), ""),
                                            New account(rd("accountID"), rd("accountname"), rd("accounttype")), rd("UnitMeasure"))

                    End While
                    rd.Close()
                    Return s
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
    ''' Product charges. The account carries an accountcategory built from accountCategoryId and
    ''' accountType. UnitMeasure goes to Unit (twelfth argument), CType to ChargeType (thirteenth),
    ''' and an inventory built from CostPrice, Qty and the cost and sale account columns goes to
    ''' Inventory (fourteenth). The currency is left Nothing.
    ''' </summary>
    Public Function selectProductcharges() As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectProductCharges"
                    rd = .ExecuteReader
                    Dim b As New ArrayList
                    While rd.Read
                        Dim s As New charge(rd("chargeid"), rd("chargename"), rd("chargetype"), rd("taxable"), IIf(rd("rate") Is DBNull.Value, 1, rd("rate")), Nothing, Nothing,
                             New taxtable(rd("taxTableID"), rd("taxTableName"), Nothing),
                             Nothing, New accountItem(rd("accountItemId"), rd("accountItemName"), ""),
                             New account(rd("accountid"), rd("accountName"), rd("accountType"), Nothing, New accountcategory(rd("accountCategoryId"), rd("accountType"))),
                         rd("Unitmeasure"), rd("CType"), New inventory(Nothing, rd("CostPrice"), rd("Qty"), New account(rd("costAccountID"), rd("costAccountName"), rd("costAccountType")), New account(rd("saleAccountID"), rd("saleAccountName"), rd("saleAccountType"))))
                        b.Add(s)
                    End While
                    rd.Close()
                    Return b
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
    ''' Same row mapping as selectProductcharges, reading the rows of selectBillCharges.
    ''' </summary>
    Public Function selectBillcharges() As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectBillCharges"
                    rd = .ExecuteReader
                    Dim b As New ArrayList
                    While rd.Read
                        Dim s As New charge(rd("chargeid"), rd("chargename"), rd("chargetype"), rd("taxable"), IIf(rd("rate") Is DBNull.Value, 1, rd("rate")), Nothing, Nothing,
                             New taxtable(rd("taxTableID"), rd("taxTableName"), Nothing),
                             Nothing, New accountItem(rd("accountItemId"), rd("accountItemName"), ""),
                             New account(rd("accountid"), rd("accountName"), rd("accountType"), Nothing, New accountcategory(rd("accountCategoryId"), rd("accountType"))),
                         rd("Unitmeasure"), rd("CType"), New inventory(Nothing, rd("CostPrice"), rd("Qty"), New account(rd("costAccountID"), rd("costAccountName"), rd("costAccountType")), New account(rd("saleAccountID"), rd("saleAccountName"), rd("saleAccountType"))))
                        b.Add(s)
                    End While
                    rd.Close()
                    Return b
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
    ''' Sends CurId as pCurrencyId. The currency is rebuilt from currencyid, exchangeRate and
    ''' currencysymbol, Unit and ChargeType are blank, and Billable comes from the eighteenth
    ''' argument. This overload is chosen when the argument is an Integer. The String overload below
    ''' calls a different procedure.
    ''' </summary>
    Public Function selectExpenseCharges(ByVal CurId As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectExpenseCharges"
                    .Parameters.AddWithValue("pCurrencyId", CurId)
                    rd = .ExecuteReader
                    Dim b As New ArrayList
                    While rd.Read
                        ' The account item's third constructor argument receives the accounttype
                        ' column here, while most other readers pass "" in that position.
                        Dim s As New charge(rd("chargeid"), rd("chargename"), rd("chargetype"), rd("taxable"), IIf(rd("rate") Is DBNull.Value, 1, rd("rate")), New freightcurrency(rd("currencyid"), "", rd("exchangeRate"), rd("currencysymbol")),
                            Nothing, New taxtable(rd("TaxtableID"), "", Nothing),
                            Nothing, New accountItem(rd("accountItemID"), rd("accountItemName"), rd("accounttype"), Nothing,
                                                     New account(rd("accountID"), rd("accountname"), rd("accounttype")), ""),
                            New account(rd("accountID"), rd("accountname"), rd("accounttype")),
                            "", "", Nothing, Nothing, Nothing, "", rd("Billable"))
                        b.Add(s)
                    End While
                    rd.Close()
                    Return b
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
    ''' Same mapping as selectExpenseCharges(Integer) without a currency filter and without the
    ''' Billable column, so Billable stays False.
    ''' </summary>
    Public Function selectExportExpenseCharges() As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectExportExpenseCharges"
                    rd = .ExecuteReader
                    Dim b As New ArrayList
                    While rd.Read
                        Dim s As New charge(rd("chargeid"), rd("chargename"), rd("chargetype"), rd("taxable"), IIf(rd("rate") Is DBNull.Value, 1, rd("rate")), New freightcurrency(rd("currencyid"), "", rd("exchangeRate"), rd("currencysymbol")),
                            Nothing, New taxtable(rd("TaxtableID"), "", Nothing),
                            Nothing, New accountItem(rd("accountItemID"), rd("accountItemName"), rd("accounttype"), Nothing,
                                                     New account(rd("accountID"), rd("accountname"), rd("accounttype")), ""),
                            New account(rd("accountID"), rd("accountname"), rd("accounttype")),
                            "", "", Nothing, Nothing, Nothing)
                        b.Add(s)
                    End While
                    rd.Close()
                    Return b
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
    ''' Same mapping and defaults as selectExportExpenseCharges, reading the rows of
    ''' selectOnlyExpenseCharges.
    ''' </summary>
    Public Function selectOnlyExpenseCharges() As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectOnlyExpenseCharges"
                    rd = .ExecuteReader
                    Dim b As New ArrayList
                    While rd.Read
                        Dim s As New charge(rd("chargeid"), rd("chargename"), rd("chargetype"), rd("taxable"), IIf(rd("rate") Is DBNull.Value, 1, rd("rate")), New freightcurrency(rd("currencyid"), "", rd("exchangeRate"), rd("currencysymbol")),
                            Nothing, New taxtable(rd("TaxtableID"), "", Nothing),
                            Nothing, New accountItem(rd("accountItemID"), rd("accountItemName"), rd("accounttype"), Nothing,
                                                     New account(rd("accountID"), rd("accountname"), rd("accounttype")), ""),
                            New account(rd("accountID"), rd("accountname"), rd("accounttype")),
                            "", "", Nothing, Nothing, Nothing)
                        b.Add(s)
                    End While
                    rd.Close()
                    Return b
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
    ''' Chosen when a String is passed, and sends it as pCurrency to selectExpenseChargesByCurrency.
    ''' Unlike the Integer overload, the account item here gets no nested account and Billable is
    ''' not read.
    ''' </summary>
    Public Function selectExpenseCharges(ByVal curr As String) As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectExpenseChargesByCurrency"
                    .Parameters.AddWithValue("pCurrency", curr)
                    rd = .ExecuteReader
                    Dim b As New ArrayList
                    While rd.Read
                        Dim s As New charge(rd("chargeid"), rd("chargename"), rd("chargetype"), rd("taxable"), IIf(rd("rate") Is DBNull.Value, 1, rd("rate")), New freightcurrency(rd("currencyid"), "", rd("exchangeRate"), rd("currencysymbol")),
                            Nothing, New taxtable(rd("TaxtableID"), "", Nothing),
                            Nothing, New accountItem(rd("accountItemID"), rd("accountItemName"), ""),
                            New account(rd("accountID"), rd("accountname"), rd("accounttype")), "", "", Nothing, Nothing, Nothing)
                        b.Add(s)
                    End While
                    rd.Close()
                    Return b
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
    ''' Transport expense list. The currency is Nothing, so these charges cannot go straight into an
    ''' add or edit call without assigning RateCurrency first.
    ''' </summary>
    Public Function selectTransportExpenseCharges() As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectTransportExpenseCharges"
                    rd = .ExecuteReader
                    Dim b As New ArrayList
                    While rd.Read
                        Dim s As New charge(rd("chargeid"), rd("chargename"), rd("chargetype"), rd("taxable"), IIf(rd("rate") Is DBNull.Value, 1, rd("rate")), Nothing,
                            Nothing, New taxtable(rd("TaxtableID"), "", Nothing),
                            Nothing, New accountItem(rd("accountItemID"), rd("accountItemName"), ""),
                            New account(rd("accountID"), rd("accountname"), rd("accounttype")),
                            "", "", Nothing, Nothing, Nothing)
                        b.Add(s)
                    End While
                    rd.Close()
                    Return b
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
    ''' Same shape as selectTransportExpenseCharges, reading selectGeneralExpenseCharges, with the
    ''' currency left Nothing as well.
    ''' </summary>
    Public Function selectGeneralExpenseCharges() As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectGeneralExpenseCharges"
                    rd = .ExecuteReader
                    Dim b As New ArrayList
                    While rd.Read
                        Dim s As New charge(rd("chargeid"), rd("chargename"), rd("chargetype"), rd("taxable"), IIf(rd("rate") Is DBNull.Value, 1, rd("rate")), Nothing,
                            Nothing, New taxtable(rd("TaxtableID"), "", Nothing),
                            Nothing, New accountItem(rd("accountItemID"), rd("accountItemName"), ""),
                            New account(rd("accountID"), rd("accountname"), rd("accounttype")),
                            "", "", Nothing, Nothing, Nothing)
                        b.Add(s)
                    End While
                    rd.Close()
                    Return b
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
    ''' Filters by this instance's RateCurrency.freightcurrencyid, so RateCurrency must be set
    ''' before the call. The returned charges carry the UnitMeasure column as Unit, an empty
    ''' ChargeType and no currency.
    ''' </summary>
    Public Function selectRateChargesbyCurrency() As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectchargeratesbyCurrency"
                    .Parameters.AddWithValue("pcurrencyid", RateCurrency.freightcurrencyid)
                    rd = .ExecuteReader
                    Dim b As New ArrayList
                    While rd.Read
                        Dim s As New charge(rd("chargeid"), rd("chargename"), rd("chargetype"), rd("taxable"), IIf(rd("rate") Is DBNull.Value, 1, rd("rate")), Nothing,
                            Nothing, New taxtable(rd("TaxtableID"), rd("TaxTableName"), Nothing),
                            Nothing, New accountItem(rd("accountItemID"), rd("accountItemName"), ""),
                            New account(rd("accountID"), rd("accountname"), rd("accounttype")), rd("UnitMeasure"), "")
                        b.Add(s)
                    End While
                    rd.Close()
                    Return b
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
    ''' Text query for the rows whose chargetype equals 'd', mapping id, name, type and taxable. Its
    ''' Catch has no Return, so failures end at Return Nothing.
    ''' </summary>
    Public Function selectdisbursements() As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from charges where chargetype = 'd' "
                    rd = .ExecuteReader
                    Dim b As New ArrayList
                    While rd.Read
                        Dim s As New charge(rd("chargeid"), rd("chargename"), rd("chargetype"), rd("taxable"))
                        b.Add(s)
                    End While
                    rd.Close()
                    Return b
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
    ''' Same as selectdisbursements but for chargetype 'c'.
    ''' </summary>
    Public Function selectcharges() As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from charges where chargetype = 'c' "
                    rd = .ExecuteReader
                    Dim b As New ArrayList
                    While rd.Read
                        Dim s As New charge(rd("chargeid"), rd("chargename"), rd("chargetype"), rd("taxable"))
                        b.Add(s)
                    End While
                    rd.Close()
                    Return b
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
    ''' Reads the percent for this chargeid from with_holdingtaxes and returns it wrapped in a fresh
    ''' charge as wihtax (seventh argument), with NULL becoming 0. The other fields are id 0, empty
    ''' name and type, and zero taxable and rate.
    ''' </summary>
    Public Function selectwhtPercent() As charge
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select percent from with_holdingtaxes where chargeid = @chargeid"
                    .Parameters.AddWithValue("@chargeid", chargeid)
                    rd = .ExecuteReader
                    While rd.Read
                        ' Returns on the first row, so any further rows are ignored. Finally still
                        ' closes the connection. No rows, an exception or connect() returning
                        ' False all give Nothing.
                        Dim s As New charge(0, "", "", 0, 0, Nothing, IIf(rd("percent") Is DBNull.Value, 0, rd("percent")))
                        Return s
                    End While
                    rd.Close()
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
    ''' Updates the charge with this chargeid through editchargeNew, sending type, title-cased name,
    ''' taxable, rate, currency id, account and account item. It returns 1 after ExecuteNonQuery
    ''' completes, 0 after an exception, and the Integer default 0 when connect() returns False.
    ''' </summary>
    Public Function editcharge() As Integer
        Dim cmd As New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editchargeNew"
                    .Parameters.AddWithValue("pchargeid", chargeid)
                    .Parameters.AddWithValue("ptype", type)
                    .Parameters.AddWithValue("pname", titlecase.ToTitleCase(chargename))
                    .Parameters.AddWithValue("ptaxable", taxable)
                    .Parameters.AddWithValue("pchargerate", chargeRate)
                    .Parameters.AddWithValue("prateCurrencyid", RateCurrency.freightcurrencyid)
                    .Parameters.AddWithValue("pAccountId", Account.accountId)
                    .Parameters.AddWithValue("paccountItemId", accountItem.AccountItemId)
                    .ExecuteNonQuery()
                    Return 1
                End With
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
    ''' Chosen when a Decimal wht is passed. It updates through editchargeMultiCurrencyWht with the
    ''' basic fields plus wht, and sends no accounts, so only RateCurrency needs to be set among the
    ''' nested objects.
    ''' </summary>
    Public Function editcharge(ByVal wht As Decimal) As Integer
        Dim cmd As New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editchargeMultiCurrencyWht"
                    .Parameters.AddWithValue("pchargeid", chargeid)
                    .Parameters.AddWithValue("ptype", type)
                    .Parameters.AddWithValue("pname", titlecase.ToTitleCase(chargename))
                    .Parameters.AddWithValue("ptaxable", taxable)
                    .Parameters.AddWithValue("pchargerate", chargeRate)
                    .Parameters.AddWithValue("prateCurrencyid", RateCurrency.freightcurrencyid)
                    .Parameters.AddWithValue("pwht", wht)

                    .ExecuteNonQuery()
                    Return 1
                End With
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
    ''' Chosen when a String is passed. It sends that value as poldname to editchargeMultiCurrency
    ''' together with the basic fields and currency, and it sends no wht or accounts.
    ''' </summary>
    Public Function editcharge(ByVal oldname As String) As Integer
        Dim cmd As New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editchargeMultiCurrency"
                    .Parameters.AddWithValue("pchargeid", chargeid)
                    .Parameters.AddWithValue("ptype", type)
                    .Parameters.AddWithValue("pname", titlecase.ToTitleCase(chargename))
                    .Parameters.AddWithValue("ptaxable", taxable)
                    .Parameters.AddWithValue("poldname", oldname)
                    .Parameters.AddWithValue("pchargerate", chargeRate)
                    .Parameters.AddWithValue("prateCurrencyid", RateCurrency.freightcurrencyid)
                    .ExecuteNonQuery()
                    Return 1
                End With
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
    ''' Update through editchargeNew with the full field set: old name, tax table, wht, account,
    ''' account item, unit, billable account item and its account, billable flag and category. Every
    ''' nested object read here must be set, or the call ends in a message box and 0.
    ''' </summary>
    Public Function editcharge(ByVal oldname As String, ByVal wht As Decimal) As Integer
        Dim cmd As New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editchargeNew"
                    .Parameters.AddWithValue("pchargeid", chargeid)
                    .Parameters.AddWithValue("ptype", type)
                    .Parameters.AddWithValue("pname", titlecase.ToTitleCase(chargename))
                    .Parameters.AddWithValue("ptaxable", taxable)
                    .Parameters.AddWithValue("poldname", oldname)
                    .Parameters.AddWithValue("ptaxTableID", taxTable.taxTableID)
                    .Parameters.AddWithValue("pchargerate", chargeRate)
                    .Parameters.AddWithValue("prateCurrencyid", RateCurrency.freightcurrencyid)
                    .Parameters.AddWithValue("pwht", wht)
                    .Parameters.AddWithValue("pAccountId", Account.accountId)
                    .Parameters.AddWithValue("paccountItemId", accountItem.AccountItemId)
                    .Parameters.AddWithValue("PUnit", Unit)
                    .Parameters.AddWithValue("pBillableAccountId", BillableAccountItem.Account.accountId)
                    .Parameters.AddWithValue("pBillableaccountItemId", BillableAccountItem.AccountItemId)
                    .Parameters.AddWithValue("pBillable", Billable)
                    .Parameters.AddWithValue("pCategoryId", Category.ChargeCategoryid)
                    .ExecuteNonQuery()
                    Return 1
                End With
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
    ''' Deletes through deletecharges for this chargeid and returns the affected-row count that
    ''' ExecuteNonQuery reports. After an exception it shows an exclamation message with an empty
    ''' title and returns 0. When connect() returns False it yields the Integer default 0.
    ''' </summary>
    Public Function deletecharge() As Integer
        Dim cmd As New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletecharges"
                    .Parameters.AddWithValue("pchargeid", chargeid)
                    ' The count is returned from inside Try, and Finally then closes the
                    ' connection before the caller receives it.
                    Return .ExecuteNonQuery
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

#Region "UsedMethods"

    ''' <summary>
    ''' Async form of selectBillableCharges with the same row mapping, so BillableAccountItem is
    ''' also Nothing here. Only opening the reader is awaited; the row loop uses the synchronous
    ''' Read. Failure or connect() returning False completes the task with Nothing.
    ''' </summary>
    Public Async Function selectBillableChargesAsync() As Task(Of ArrayList)
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectBillableCharges"
                    ' Finally runs only after this await and the loop have finished, so _cn stays
                    ' open across the awaited call.
                    rd = Await .ExecuteReaderAsync
                    Dim b As New ArrayList
                    While rd.Read
                        Dim s As New charge(rd("chargeid"), rd("chargename"), rd("chargetype"), rd("taxable"), IIf(rd("rate") Is DBNull.Value, 1, rd("rate")), New freightcurrency(rd("freightcurrencyid"), "", Nothing, rd("Currencysymbol")),
                                            Nothing, New taxtable(rd("TaxtableID"), rd("TaxTableName"), Nothing),
                                            Nothing,
                                            New accountItem(rd("accountItemID"), rd("accountItemName"), "", Nothing,
                                                            New account(rd("accountID"), rd("accountname"), rd("accounttype")), ""),
                                            New account(rd("accountID"), rd("accountname"), rd("accounttype")),
                                            rd("UnitMeasure"), "", Nothing, Nothing, Nothing, "",
                                            rd("Billable"), New ChargeCategory(rd("CategoryId"), rd("ChargeCategoryName")))
                        b.Add(s)
                    End While
                    rd.Close()
                    Return b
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
#End Region
End Class
