' Holds one product or charge item and moves it to and from MySQL, mostly through stored
' procedures. The add, edit, activate and delete methods send the instance's current property
' values. The select methods read result rows into new productItem objects and return them in an
' ArrayList, and each fills a different subset of properties. Every database method first requires
' connect() to return True, runs one command on _cn, and closes that connection and disposes the
' command in Finally. Errors are shown in a MsgBox and turned into False, 0 or Nothing. Several
' selects take their filter from this instance (ChargeType, RateCurrency, Inventory.Category,
' Inventory.Store), so those must be set before the call.
Imports MySql.Data.MySqlClient
Imports System.Globalization

''' <summary>
''' Binary serialization of an instance walks every field, so each type referenced by the fields
''' below must also be serializable for it to succeed.
''' </summary>
<Serializable> _
Public Class productItem
    ''' <summary>
    ''' Database key of the item; it is 0 when the constructor gets its default, because Nothing for
    ''' an Integer means 0.
    ''' </summary>
    Dim _ProductItemid As Integer
    ''' <summary>
    ''' Raw type code as given; the type property lowercases it on every read, while chargecombo
    ''' reads this field directly and keeps the original case.
    ''' </summary>
    Dim _type As String
    Dim _name As String
    ''' <summary>
    ''' May be Nothing: addProductItem(), editProductItem() and editProductItem(oldname) then send a
    ''' null tax id, while the wht overloads and editchargeTaxTable read taxTableID from it and need
    ''' it set.
    ''' </summary>
    Dim _taxTable As taxtable
    ''' <summary>
    ''' Stays 0 when the constructor receives Nothing; the loaders that read a rate column turn a
    ''' NULL rate into 1 instead.
    ''' </summary>
    Dim _chargeRate As Decimal
    ''' <summary>
    ''' Add, edit and selectRateChargesbyCurrency read only its freightcurrencyid; depending on the
    ''' query, loaders fill the id, the symbol or the exchange rate, never all three.
    ''' </summary>
    Dim _rateCurrency As freightcurrency
    Dim _unitmeasure As chargeunitmeasure
    ''' <summary>
    ''' Filled from the percent column by selectwhtPercent; the add and edit overloads that send a
    ''' pwht value take it from their wht argument, not from this field.
    ''' </summary>
    Dim _wihtax As Decimal
    ''' <summary>
    ''' Read by every add method and by most edit methods through AccountItemId, so it must be set
    ''' before those calls.
    ''' </summary>
    Dim _accountItem As accountItem
    ''' <summary>
    ''' Read through accountId by the add methods and most edit methods; loaders build it with the
    ''' account category attached where their query returns one.
    ''' </summary>
    Dim _account As account
    ''' <summary>
    ''' Filled from the CType column by most loaders; selectAllChargesByChargeType and
    ''' selectExpensesChargesByType send it as their filter.
    ''' </summary>
    Dim _chargeType As String
    ''' <summary>
    ''' Carries the quantity, cost price, store, category, currency and cost/sale accounts that the
    ''' add, edit, category and stock methods read; loaders that build no inventory leave it
    ''' Nothing, and those methods then fail into their Catch.
    ''' </summary>
    Dim _inventory As inventory
    ''' <summary>
    ''' Sent unchanged by ChangeActiveState; the constructor defaults it to False.
    ''' </summary>
    Dim _inActive As Boolean
    ''' <summary>
    ''' Set only by the loaders that also return product codes; the write methods send
    ''' Inventory.Category instead, so changing this property alone changes nothing stored.
    ''' </summary>
    Private _Category As itemcategory
    ''' <summary>
    ''' Held in upper case by the ProductCode setter; the constructor's empty-string default keeps
    ''' it non-Nothing so the getter's ToUpper can run.
    ''' </summary>
    Private _productCode As String
    ''' <summary>
    ''' Required by ItemDetails, addProductItem(wht) and editProductItem(oldname, wht); among the
    ''' loaders only selectAllcharges, selectAllChargesByChargeType and selectAllChargesByCategory
    ''' fill it.
    ''' </summary>
    Private _ExtraChargeDescription As chargeExtraDescription

    ''' <summary>
    ''' Fixed en-US rules with user overrides off, so the casing of saved names does not depend on
    ''' the machine's regional settings; ToTitleCase turns "engine oil" into "Engine Oil" but leaves
    ''' all-capital words such as "VAT" unchanged.
    ''' </summary>
    Dim titlecase As TextInfo = New CultureInfo("en-US", False).TextInfo

    Public Property InActive() As Boolean
        Get
            Return _inActive
        End Get
        Set(value As Boolean)
            _inActive = value
        End Set
    End Property

    Public Property Account() As account
        Get
            Return _account
        End Get
        Set(value As account)
            _account = value
        End Set
    End Property
    Public Property accountItem() As accountItem
        Get
            Return _accountItem
        End Get
        Set(value As accountItem)
            _accountItem = value
        End Set
    End Property

    Public Property ProductItemid() As Integer
        Get
            Return _ProductItemid
        End Get
        Set(value As Integer)
            _ProductItemid = value
        End Set
    End Property

    Public Property Inventory() As inventory
        Get
            Return _inventory
        End Get
        Set(value As inventory)
            _inventory = value
        End Set
    End Property

    ' a product query returns charge type which is also type
    ' charge type can only be expense or income
    ' type is one of these values cs,cp,ce,c,p
    Public Property type() As String
        Get
            ' Reads are lowercased, so a stored "CS" comes back as "cs". The field must not be
            ' Nothing; the constructor's empty default ensures this unless a caller passes Nothing
            ' explicitly.
            Return _type.ToLower
        End Get
        Set(value As String)
            _type = value
        End Set
    End Property
    'charge types can be variable or fixed
    Public Property ChargeType() As String
        Get
            Return _chargeType
        End Get
        Set(value As String)
            _chargeType = value
        End Set
    End Property
    Public Property chargename() As String
        Get
            Return _name
        End Get
        Set(value As String)
            _name = value
        End Set
    End Property
    Public ReadOnly Property chargecombo() As String
        Get
            ' Joins the name and raw type with two spaces on each side of the bar, so name
            ' "Freight" and type "CS" give "Freight  |  CS"; the case is kept because the field is
            ' read, not the lowercasing property.
            Return _name & "  |  " & _type
        End Get
    End Property

    Public Property taxTable() As taxtable
        Get
            Return _taxTable
        End Get
        Set(value As taxtable)
            _taxTable = value
        End Set
    End Property
    Public Property chargeRate() As Decimal
        Get
            Return _chargeRate
        End Get
        Set(value As Decimal)
            _chargeRate = value
        End Set
    End Property
    Public Property wihtax() As Decimal
        Get
            Return _wihtax
        End Get
        Set(value As Decimal)
            _wihtax = value
        End Set
    End Property
    Public Property RateCurrency() As freightcurrency
        Get
            Return _rateCurrency
        End Get
        Set(value As freightcurrency)
            _rateCurrency = value
        End Set
    End Property
    Public Property Unitmeasure() As chargeunitmeasure
        Get
            Return _unitmeasure
        End Get
        Set(value As chargeunitmeasure)
            _unitmeasure = value
        End Set
    End Property
    Public Property ItemCategory() As itemcategory

        Get
            Return _Category
        End Get
        Set(ByVal value As itemcategory)
            _Category = value
        End Set
    End Property
    Public ReadOnly Property ItemDetails As String
        Get
            ' For "Engine Oil", extra description "5L" and code "eo-5" this yields "Engine Oil |
            ' 5L | EO-5"; ExtraChargeDescription must be set, otherwise reading it raises a
            ' NullReferenceException.
            Return chargename & " | " & ExtraChargeDescription.chargeExtraDescription & " | " & ProductCode
        End Get
    End Property

    Public Property ProductCode As String
        Get
            ' Uppercasing again on read keeps the result upper case even though the setter already
            ' stored it that way.
            Return _productCode.ToUpper
        End Get
        Set(ByVal value As String)
            ' The value must not be Nothing, because ToUpper is called on it; "ab-12" is stored as
            ' "AB-12".
            _productCode = value.ToUpper
        End Set
    End Property

    Public Property ExtraChargeDescription() As chargeExtraDescription
        Get
            Return Me._ExtraChargeDescription
        End Get
        Set(value As chargeExtraDescription)
            Me._ExtraChargeDescription = value
        End Set
    End Property
    Sub New(Optional pProductItemID As Integer = Nothing, Optional pname As String = "", Optional ptype As String = "", Optional ptaxTable As taxtable = Nothing,
            Optional pchargeRate As Decimal = Nothing, Optional prateCurrency As freightcurrency = Nothing, Optional pWhTax As Decimal = Nothing,
            Optional pchargeMeasure As chargeunitmeasure = Nothing, Optional paccountItem As accountItem = Nothing, Optional pAccount As account = Nothing, Optional pChargeType As String = "", Optional pInventory As inventory = Nothing, Optional pInActive As Boolean = False, Optional pCategory As itemcategory = Nothing, Optional pProductcode As String = "", Optional pExtraDescription As chargeExtraDescription = Nothing)

        ' Every parameter is optional so loaders can pass only the columns they have. Nothing
        ' given for an Integer, Decimal or Boolean parameter becomes 0 or False, so an item built
        ' without them has id 0, chargeRate 0 and wihtax 0.
        Me.ProductItemid = pProductItemID
        ' ptype must not be Nothing, since the type getter lowercases the stored value on every
        ' read.
        Me.type = ptype
        Me.chargename = pname
        Me.taxTable = ptaxTable
        Me.chargeRate = pchargeRate
        Me.RateCurrency = prateCurrency
        Me.wihtax = pWhTax
        Me.Unitmeasure = pchargeMeasure
        Me.accountItem = paccountItem
        Me.Account = pAccount
        Me.ChargeType = pChargeType
        Me.Inventory = pInventory
        Me.InActive = pInActive
        Me.ItemCategory = pCategory
        ' Goes through the uppercasing setter, so pProductcode must not be Nothing; the default
        ' empty string passes.
        Me.ProductCode = pProductcode
        Me.ExtraChargeDescription = pExtraDescription

    End Sub
    ''' <summary>
    ''' Inserts the item through addchargesMulticurrency with a title-cased name, and Inventory
    ''' supplies quantity and cost price in the same call. Returns True once the procedure has run
    ''' and False when an exception was shown.
    ''' </summary>
    Public Function addProductItem() As Boolean
        Dim mysqlcomm As New MySqlCommand
        Try
            ' When connect() returns False nothing in the Try runs and the function ends without
            ' reaching a Return, which in VB yields the default False.
            If connect() = True Then
                With mysqlcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addchargesMulticurrency"

                    ' Title casing before the insert stores "engine oil" as "Engine Oil"; the same
                    ' casing is applied by the edit overloads that also use titlecase.
                    .Parameters.AddWithValue("pname", titlecase.ToTitleCase(chargename))
                    .Parameters.AddWithValue("ptype", type)
                    ' CObj makes the If result an Object, so a missing tax table sends a null
                    ' reference; if taxTableID is a value type, without CObj the If would take
                    ' that type and Nothing would turn into its default value.
                    .Parameters.AddWithValue("ptaxTable", If(taxTable Is Nothing, Nothing, CObj(taxTable.taxTableID)))
                    .Parameters.AddWithValue("pchargerate", chargeRate)
                    ' RateCurrency, Unitmeasure, Account, accountItem and Inventory must all be
                    ' set; any of them being Nothing raises here, and the Catch reports it and
                    ' returns False.
                    .Parameters.AddWithValue("prateCurrencyid", RateCurrency.freightcurrencyid)
                    .Parameters.AddWithValue("pUnitMeasureId", Unitmeasure.chargeunitmeasureid)
                    .Parameters.AddWithValue("pAccountId", Account.accountId)
                    .Parameters.AddWithValue("paccountItemId", accountItem.AccountItemId)
                    .Parameters.AddWithValue("pChargetype", ChargeType)
                    ' Quantity and cost price come from Inventory, not from properties of this
                    ' class.
                    .Parameters.AddWithValue("pQty", Inventory.Qty)
                    .Parameters.AddWithValue("pCostPrice", Inventory.CostPrice)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Runs on success, on failure and after the early Return alike. The connection is
            ' checked because it is still Nothing when connect() failed before the assignment.
            If mysqlcomm.Connection IsNot Nothing Then mysqlcomm.Connection.Close()
            mysqlcomm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Fuller insert through addProductItem. wht comes from the argument rather than wihtax, and
    ''' the name is sent without title casing. taxTable, Inventory with its CPCurrency, SaleAccount,
    ''' Category and CostAccount, and ExtraChargeDescription must all be non-Nothing or the call
    ''' ends in the Catch with False.
    ''' </summary>
    Public Function addProductItem(wht As Decimal) As Boolean
        Dim mysqlcomm As New MySqlCommand
        Try
            If connect() = True Then
                With mysqlcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addProductItem"

                    .Parameters.AddWithValue("pname", chargename)
                    .Parameters.AddWithValue("ptype", type)
                    .Parameters.AddWithValue("ptaxTableID", taxTable.taxTableID)
                    .Parameters.AddWithValue("pchargerate", chargeRate)
                    .Parameters.AddWithValue("prateCurrencyid", RateCurrency.freightcurrencyid)
                    ' Sends the cost price currency separately from the selling rate currency sent
                    ' just above.
                    .Parameters.AddWithValue("pCPCurrencyid", Inventory.CPCurrency.freightcurrencyid)
                    .Parameters.AddWithValue("pwht", wht)
                    .Parameters.AddWithValue("pUnitMeasureId", Unitmeasure.chargeunitmeasureid)
                    .Parameters.AddWithValue("pAccountId", Account.accountId)
                    .Parameters.AddWithValue("paccountItemId", accountItem.AccountItemId)
                    .Parameters.AddWithValue("pChargetype", ChargeType)
                    .Parameters.AddWithValue("pQty", Inventory.Qty)
                    .Parameters.AddWithValue("pCostPrice", Inventory.CostPrice)
                    ' The product code sent is Inventory.ProductCode, not this item's own
                    ' ProductCode property.
                    .Parameters.AddWithValue("pProductCode", Inventory.ProductCode)
                    .Parameters.AddWithValue("pReorderLevel", Inventory.ReorderLevel)
                    ' Sent alongside pReorderLevel so the procedure receives both the level and
                    ' Inventory's SetAllReorderQty setting in the same call.
                    .Parameters.AddWithValue("pReorderLevelForAll", Inventory.SetAllReorderQty)
                    .Parameters.AddWithValue("pSaleAccountID", Inventory.SaleAccount.accountId)
                    .Parameters.AddWithValue("pCategoryID", Inventory.Category.itemcategoryid)
                    .Parameters.AddWithValue("pCostAccountId", Inventory.CostAccount.accountId)
                    ' Both the cost account id and the cost account item id are read from the same
                    ' Inventory.CostAccount object.
                    .Parameters.AddWithValue("pCostAccountItemId", Inventory.CostAccount.AccountItemId)
                    ' Needs ExtraChargeDescription to be set; a Nothing here raises before
                    ' ExecuteNonQuery, so nothing is inserted.
                    .Parameters.AddWithValue("pExtraDescriptionID", Me.ExtraChargeDescription.chargeExtraDescriptionID)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mysqlcomm.Connection IsNot Nothing Then mysqlcomm.Connection.Close()
            mysqlcomm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Stores the InActive value currently held by the instance for ProductItemid; returns False on
    ''' an exception and, through the fall-through default, when connect() fails.
    ''' </summary>
    Public Function ChangeActiveState() As Boolean
        ' states if the item is in active meaning its no longer being used in the system
        Dim mysqlcomm As New MySqlCommand
        Try
            If connect() = True Then
                With mysqlcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "MakeChargeActiveOrInactive"
                    ' Set ProductItemid and InActive before calling; the procedure receives
                    ' exactly the values the instance holds at that moment.
                    .Parameters.AddWithValue("pProductItemID", Me.ProductItemid)
                    .Parameters.AddWithValue("pInActive", Me.InActive)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mysqlcomm.Connection IsNot Nothing Then mysqlcomm.Connection.Close()
            mysqlcomm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Uses none of the instance's fields; only cd is sent, and the result is True once the
    ''' procedure has run.
    ''' </summary>
    Public Function InsertCode(ByVal cd As String) As Boolean
        Dim mysqlcomm As New MySqlCommand
        Try
            If connect() = True Then
                With mysqlcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "InsertChargeCode"
                    .Parameters.AddWithValue("pCode", cd)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mysqlcomm.Connection IsNot Nothing Then mysqlcomm.Connection.Close()
            mysqlcomm.Dispose()
        End Try
    End Function


    ''' <summary>
    ''' Looks up the CodeID stored for a code through SelectProductCodeNumber and returns it as an
    ''' Integer.
    ''' </summary>
    Public Function SelectProductCodeNumber(ByVal cd As String) As Integer
        Dim ds As MySqlDataReader
        Dim mysqlconn As New MySqlCommand
        Dim res As Integer
        Try
            If connect() Then
                With mysqlconn
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectProductCodeNumber"
                    .Parameters.AddWithValue("pCode", cd)
                    ds = .ExecuteReader
                    ' Each row overwrites res, so with several rows the last CodeID read is
                    ' returned; with no rows res keeps its default 0.
                    Do While ds.Read
                        res = ds("CodeID")
                    Loop
                    ds.Close()
                    Return res
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mysqlconn.Connection IsNot Nothing Then mysqlconn.Connection.Close()
            mysqlconn.Dispose()
        End Try
        ' Reached after a failed connect() or a reported exception; an empty read also gives 0, so
        ' the value alone does not tell these cases apart.
        Return 0
    End Function


    ''' <summary>
    ''' Sends this item's id with the category id read from Inventory.Category; Inventory and its
    ''' Category must be set, and ItemCategory is not consulted.
    ''' </summary>
    Public Function EditMultiCategories() As Boolean
        Dim mysqlcomm As New MySqlCommand
        Try
            If connect() = True Then
                With mysqlcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editMultiCategories"

                    .Parameters.AddWithValue("pProductItemID", ProductItemid)
                    .Parameters.AddWithValue("pCategoryID", Inventory.Category.itemcategoryid)
                    .ExecuteNonQuery()

                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mysqlcomm.Connection IsNot Nothing Then mysqlcomm.Connection.Close()
            mysqlcomm.Dispose()
        End Try
    End Function


    ''' <summary>
    ''' Builds a parameterised LIKE query over vwcharges from the words of sql. A row matches when
    ''' any word occurs in its chargename or chargetype, and rows come back ordered by chargetype
    ''' and then chargename.
    ''' </summary>
    Public Function searchProductItem(ByVal sql As String) As ArrayList
        Dim mysqlconn As New MySqlCommand
        Try
            If connect() = True Then
                With mysqlconn

                    .Connection = _cn
                    ' WHERE accumulates the condition, where1 is the joiner placed before each
                    ' field test after the first, and com is the joiner placed before each word's
                    ' group after the first.
                    Dim WHERE As String = ""
                    Dim where1 As String = ""
                    Dim com As String = ""


                    ' Every word is tested against both of these columns; adding a column here
                    ' widens every word's group.
                    Dim fields() As String = {"chargename", "chargetype"}
                    ' Repeated spaces give no empty words. Only an empty input gives one empty
                    ' word, which becomes the pattern "%%" and matches every row whose field is
                    ' not NULL.
                    Dim words = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    ' n numbers the parameters, giving each word its own @s0, @s1, and so on.
                    Dim n As Integer = 0
                    ' For "oil filter" the first pass adds "chargename like @s0 or chargetype like
                    ' @s0", and the second adds ") or (" and then the same two tests with @s1.
                    For Each enter_search In words
                        WHERE &= com
                        where1 = ""
                        For Each fld In fields
                            WHERE &= where1

                            WHERE &= fld & " like @s" & n
                            where1 = " or "
                        Next
                        ' The user text goes only into parameter values with % on both sides, so
                        ' the word "oil" becomes the pattern "%oil%"; the SQL text holds only
                        ' column and parameter names.
                        .Parameters.AddWithValue("@s" & n, "%" & enter_search & "%")
                        n += 1
                        com = ") or ("
                    Next
                    ' The doubled parentheses close the groups opened by com, giving "where
                    ' ((chargename like @s0 or chargetype like @s0) or (chargename like @s1 or
                    ' chargetype like @s1))" for two words.
                    WHERE = "select * from vwcharges where ((" & WHERE & ")) order by chargetype,chargename"
                    .CommandText = WHERE
                    .CommandType = CommandType.Text

                    Dim charges As New ArrayList
                    Dim ds As MySqlDataReader
                    ds = .ExecuteReader
                    Dim ss As productItem
                    Do While ds.Read
                        ' Each result carries only id, name and type; all other properties stay at
                        ' their constructor defaults.
                        ss = New productItem(ds("ProductItemID"), ds("chargename"), ds("chargetype"))
                        charges.Add(ss)
                    Loop
                    ds.Close()
                    Return charges
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' A Nothing sql raises at Trim and also ends here, so callers must handle a Nothing
            ' list.
            Return Nothing
        Finally
            If mysqlconn.Connection IsNot Nothing Then mysqlconn.Connection.Close()
            mysqlconn.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists the charges that SearchChargesByName returns for nam. Each item carries id, name and
    ''' type and a new inventory built with the row's Qty value, and all other properties stay at
    ''' their defaults.
    ''' </summary>
    Public Function SearchChargeByName(nam As String) As ArrayList
        Dim ds As MySqlDataReader
        Dim mysqlconn As New MySqlCommand

        Try
            If connect() Then
                With mysqlconn
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SearchChargesByName"
                    .Parameters.AddWithValue("pName", nam)
                    ds = .ExecuteReader
                    Dim allcharges As New ArrayList
                    Do While ds.Read
                        ' The eleventh argument is the empty ChargeType and the twelfth is the
                        ' inventory; every argument between the type and ChargeType is Nothing.
                        Dim a As New productItem(ds("ProductItemID"), ds("chargename"), ds("chargetype"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "",
                                                 New inventory(0, 0, ds("Qty"), Nothing, Nothing, Nothing, "", 1, False, Nothing, 0, Nothing, Nothing, Nothing, Date.MinValue, 0, 0))
                        allcharges.Add(a)
                    Loop
                    ds.Close()
                    Return allcharges
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mysqlconn.Connection IsNot Nothing Then mysqlconn.Connection.Close()
            mysqlconn.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Each item gets only id, name, type and a taxtable built from the taxTable column.
    ''' </summary>
    Public Function selectProductItem() As ArrayList
        Dim ds As MySqlDataReader
        Dim mysqlconn As New MySqlCommand

        Try
            If connect() Then
                With mysqlconn
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectcharge"
                    ds = .ExecuteReader
                    Dim charges As New ArrayList
                    Do While ds.Read
                        ' The tax table is given only the id from the taxTable column; its name is
                        ' empty.
                        Dim a As New productItem(ds("ProductItemID"), ds("chargename"), ds("chargetype"), New taxtable(ds("taxTable"), "", Nothing))
                        charges.Add(a)
                    Loop
                    ds.Close()
                    Return charges
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mysqlconn.Connection IsNot Nothing Then mysqlconn.Connection.Close()
            mysqlconn.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists the rows that selectExcelChargesNotFound returns, keeping only the row's id and
    ''' chargename with an empty type.
    ''' </summary>
    Public Function selectchargeInExcelNotInDB() As ArrayList
        Dim ds As MySqlDataReader
        Dim mysqlconn As New MySqlCommand

        Try
            If connect() Then
                With mysqlconn
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectExcelChargesNotFound"
                    ds = .ExecuteReader
                    Dim charges As New ArrayList
                    Do While ds.Read
                        ' The id column is stored in ProductItemid, which is the value
                        ' DeletechargeInExcelNotInDB later sends as pID for the same item.
                        Dim a As New productItem(ds("id"), ds("chargename"), "")
                        charges.Add(a)
                    Loop
                    ds.Close()
                    Return charges
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mysqlconn.Connection IsNot Nothing Then mysqlconn.Connection.Close()
            mysqlconn.Dispose()
        End Try
        Return Nothing
    End Function
    Public Function DeletechargeInExcelNotInDB() As Boolean
        Dim mysqlconn As New MySqlCommand
        Try
            If connect() Then
                With mysqlconn
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "DeletechargeInExcelNotInDB"
                    ' Expects ProductItemid to hold the id read by selectchargeInExcelNotInDB for
                    ' the row to be removed.
                    .Parameters.AddWithValue("pID", Me.ProductItemid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mysqlconn.Connection IsNot Nothing Then mysqlconn.Connection.Close()
            mysqlconn.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Loads the service charges with full account, cost and sale account details. Currency stays
    ''' Nothing and wihtax is 0.
    ''' </summary>
    Function selectServiceCharges() As ArrayList
        Dim ds As MySqlDataReader
        Dim mysqlconn As New MySqlCommand
        Try
            If connect() Then
                With mysqlconn
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectServiceCharges"
                    ds = .ExecuteReader
                    Dim charges As New ArrayList
                    Do While ds.Read
                        ' A NULL rate becomes 1 and any other rate is kept, so NULL gives
                        ' chargeRate 1 and 12.5 gives 12.5; IIf evaluates both branches, and
                        ' reading the same column twice does not advance the reader.
                        Dim a As New productItem(ds("ProductItemID"), ds("chargename"), ds("chargetype"),
                                                 New taxtable(ds("taxTableID"), ds("taxTableName"), Nothing),
                                                 IIf(ds("rate") Is DBNull.Value, 1, ds("rate")), Nothing, 0, New chargeunitmeasure(0, ds("chargeunitmeasure")),
                                                 New accountItem(ds("accountItemId"), ds("accountItemName"), "", 0, Nothing, ""),
                                                 New account(ds("accountid"), ds("accountName"), ds("accountType"), 0, New accountcategory(ds("accountCategoryId"), ds("accountType")), Nothing, "", "", 0, 0, Date.MinValue, "", "", ""),
                                                 ds("CType"),
                                                 New inventory(0, ds("CostPrice"), ds("Qty"),
                                                    New accountItem(ds("costAccountItemID"), ds("costAccountItemName"), "", 0,
                                                        New account(ds("costAccountID"), ds("costAccountName"), ds("costAccountType"), 0, Nothing, Nothing, "", "", 0, 0, Date.MinValue, "", "", ""), ""),
                                                    New account(ds("saleAccountID"), ds("saleAccountName"), ds("saleAccountType"), 0, Nothing, Nothing, "", "", 0, 0, Date.MinValue, "", "", ""),
                                                    Nothing, "", 1, False, Nothing, 0, Nothing, Nothing, Nothing, Date.MinValue, 0, 0))
                        charges.Add(a)

                    Loop
                    ds.Close()
                    Return charges
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mysqlconn.Connection IsNot Nothing Then mysqlconn.Connection.Close()
            mysqlconn.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Loads every item through selectAllProductItems. It is one of three loaders that fill
    ''' ItemCategory, ProductCode and ExtraChargeDescription, so ItemDetails works on its results.
    ''' </summary>
    Function selectAllcharges() As ArrayList
        Dim ds As MySqlDataReader
        Dim mysqlconn As New MySqlCommand
        Try
            If connect() Then
                With mysqlconn
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectAllProductItems"
                    ds = .ExecuteReader
                    Dim charges As New ArrayList
                    Do While ds.Read
                        ' Rate, currency and wihtax are left at Nothing (0). The same CategoryID
                        ' and ItemCategoryName columns build two separate itemcategory objects,
                        ' one inside the inventory and one for ItemCategory, so changing one does
                        ' not change the other.
                        Dim a As New productItem(ds("ProductItemID"), ds("chargename"), ds("chargetype"),
                                                 New taxtable(ds("taxTableID"), ds("taxTableName"), Nothing), Nothing, Nothing, Nothing, New chargeunitmeasure(0, ds("chargeunitmeasure")),
                                                 New accountItem(ds("accountItemId"), ds("accountItemName"), "", 0, Nothing, ""),
                                                 New account(ds("accountid"), ds("accountName"), ds("accountType"), 0, New accountcategory(ds("accountCategoryId"), ds("accountType")), Nothing, "", "", 0, 0, Date.MinValue, "", "", ""), ds("CType"),
                                                 New inventory(0, ds("CurCostPrice"), ds("Qty"), Nothing, Nothing, Nothing, ds("ProductCode"), ds("ReorderLevel"), False,
                                                    New itemcategory(ds("CategoryID"), ds("ItemCategoryName")), 0, Nothing, Nothing, Nothing, Date.MinValue, 0, 0), Nothing,
                                    New itemcategory(ds("CategoryID"), ds("ItemCategoryName")), ds("ProductCode"),
                                        New chargeExtraDescription(ds("ExtraDescriptionID"), ds("ExtraDescription")))
                        charges.Add(a)
                    Loop
                    ds.Close()
                    Return charges
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mysqlconn.Connection IsNot Nothing Then mysqlconn.Connection.Close()
            mysqlconn.Dispose()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Records an opening stock balance dated trDate for user usrID.
    ''' </summary>
    Public Function AddProductOpeningBalance(trDate As Date, usrID As Integer) As Boolean
        ' this function is unique to this class and is part of the process of creating
        ' stock opening balance
        Dim mysqlcomm As New MySqlCommand
        Try
            If connect() = True Then
                With mysqlcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "NewOpeningBalance"
                    ' ProductItemid, Inventory.Qty and Inventory.Store must be set before calling,
                    ' since the store id, quantity and item id are all read from the instance.
                    .Parameters.AddWithValue("pTransactionDate", trDate)

                    .Parameters.AddWithValue("pQty", Inventory.Qty)
                    .Parameters.AddWithValue("puserid", usrID)
                    .Parameters.AddWithValue("pStoreID", Inventory.Store.locationid)
                    .Parameters.AddWithValue("pProductItemID", ProductItemid)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Clearing the parameters before disposal leaves the command empty whichever way the
            ' Try ended.
            mysqlcomm.Parameters.Clear()
            If mysqlcomm.Connection IsNot Nothing Then mysqlcomm.Connection.Close()
            mysqlcomm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Lists the items whose stock SelectStockForBalance returns for the store in
    ''' Inventory.Store.locationid, so Inventory and its Store must be set on the calling instance
    ''' first.
    ''' </summary>
    Public Function selectProductStock() As ArrayList
        ' this function is unique to this class and is part of the process of creating
        ' stock opening balance
        Dim ds As MySqlDataReader
        Dim mysqlconn As New MySqlCommand
        Try
            If connect() Then
                With mysqlconn
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectStockForBalance"
                    .Parameters.AddWithValue("pStoreID", Inventory.Store.locationid)
                    ds = .ExecuteReader
                    Dim charges As New ArrayList
                    Do While ds.Read
                        ' Type and ChargeType are empty strings, so the type property returns ""
                        ' for these items; only id, name, unit measure and quantity are carried.
                        Dim a As New productItem(ds("ProductItemID"), ds("chargename"), "", Nothing, Nothing, Nothing, Nothing,
                                                 New chargeunitmeasure(0, ds("chargeunitmeasure")), Nothing, Nothing,
                                                  "",
                                                 New inventory(0, 0, ds("Qty"), Nothing, Nothing, Nothing, "", 1, False, Nothing, 0, Nothing, Nothing, Nothing, Date.MinValue, 0, 0))
                        charges.Add(a)
                    Loop
                    ds.Close()
                    Return charges
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mysqlconn.Connection IsNot Nothing Then mysqlconn.Connection.Close()
            mysqlconn.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Calls the same selectAllProductItems procedure as selectAllcharges but reads a wider set of
    ''' columns: rate, currency symbol, cost and sale accounts and cost price currency. It leaves
    ''' ItemCategory, ProductCode and ExtraChargeDescription unset, so ItemDetails cannot be used on
    ''' its results.
    ''' </summary>
    Function selectAllchargesOld() As ArrayList
        Dim ds As MySqlDataReader
        Dim mysqlconn As New MySqlCommand
        Try
            If connect() Then
                With mysqlconn
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectAllProductItems"
                    ds = .ExecuteReader
                    Dim charges As New ArrayList
                    Do While ds.Read
                        ' The currency objects get only their symbol columns and id 0, so their
                        ' ids cannot be sent back through the add or edit methods.
                        Dim a As New productItem(ds("ProductItemID"), ds("chargename"), ds("chargetype"),
                                                 New taxtable(ds("taxTableID"), ds("taxTableName"), Nothing),
                                                 IIf(ds("rate") Is DBNull.Value, 1, ds("rate")),
                                                 New freightcurrency(0, "", 0, ds("currencysymbol"), Nothing, Date.MinValue, "", ""), 0,
                                                 New chargeunitmeasure(0, ds("chargeunitmeasure")),
                                                 New accountItem(ds("accountItemId"), ds("accountItemName"), "", 0, Nothing, ""),
                                                 New account(ds("accountid"), ds("accountName"), ds("accountType"), 0, New accountcategory(ds("accountCategoryId"), ds("accountType")), Nothing, "", "", 0, 0, Date.MinValue, "", "", ""), ds("CType"),
                                                 New inventory(0, ds("CurCostPrice"), ds("Qty"),
                                                    New accountItem(ds("costAccountItemID"), ds("costAccountItemName"), "", 0,
                                                        New account(ds("costAccountID"), ds("costAccountName"), ds("costAccountType"), 0, Nothing, Nothing, "", "", 0, 0, Date.MinValue, "", "", ""), ""),
                                                    New account(ds("saleAccountID"), ds("saleAccountName"), ds("saleAccountType"), 0, Nothing, Nothing, "", "", 0, 0, Date.MinValue, "", "", ""),
                                                    Nothing, ds("ProductCode"), ds("ReorderLevel"),
                                                    False,
                                                    New itemcategory(ds("CategoryID"), ds("ItemCategoryName")), 0,
                                                    New freightcurrency(0, "", 0, ds("CostPriceCurrency"), Nothing, Date.MinValue, "", ""), Nothing, Nothing, Date.MinValue, 0, 0))
                        charges.Add(a)
                    Loop
                    ds.Close()
                    Return charges
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mysqlconn.Connection IsNot Nothing Then mysqlconn.Connection.Close()
            mysqlconn.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Same row mapping as selectAllcharges, filtered by this instance's ChargeType, which must be
    ''' set before the call.
    ''' </summary>
    Function selectAllChargesByChargeType() As ArrayList
        Dim ds As MySqlDataReader
        Dim mysqlconn As New MySqlCommand
        Try
            If connect() Then
                With mysqlconn
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectAllProductItemsByChargeType"
                    ' The filter value is read from the current instance, so a blank ChargeType
                    ' sends an empty string to the procedure.
                    .Parameters.AddWithValue("pChargeType", ChargeType)
                    ds = .ExecuteReader
                    Dim charges As New ArrayList
                    Do While ds.Read
                        Dim a As New productItem(ds("ProductItemID"), ds("chargename"), ds("chargetype"),
                                                 New taxtable(ds("taxTableID"), ds("taxTableName"), Nothing), Nothing, Nothing, Nothing,
                                                 New chargeunitmeasure(0, ds("chargeunitmeasure")),
                                                 New accountItem(ds("accountItemId"), ds("accountItemName"), "", 0, Nothing, ""),
                                                 New account(ds("accountid"), ds("accountName"), ds("accountType"), 0, New accountcategory(ds("accountCategoryId"), ds("accountType")), Nothing, "", "", 0, 0, Date.MinValue, "", "", ""), ds("CType"),
                                                 New inventory(0, ds("CurCostPrice"), ds("Qty"), Nothing, Nothing, Nothing, ds("ProductCode"), ds("ReorderLevel"), False,
                                                    New itemcategory(ds("CategoryID"), ds("ItemCategoryName")), 0, Nothing, Nothing, Nothing, Date.MinValue, 0, 0), Nothing,
                                    New itemcategory(ds("CategoryID"), ds("ItemCategoryName")), ds("ProductCode"),
                                        New chargeExtraDescription(ds("ExtraDescriptionID"), ds("ExtraDescription")))
                        charges.Add(a)
                    Loop
                    ds.Close()
                    Return charges
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mysqlconn.Connection IsNot Nothing Then mysqlconn.Connection.Close()
            mysqlconn.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the items of one category with the full account, currency and category data. The
    ''' category id is read from Inventory.Category, so Inventory and its Category must be set.
    ''' </summary>
    Function selectAllChargesByCategory() As ArrayList
        Dim ds As MySqlDataReader
        Dim mysqlconn As New MySqlCommand
        Try
            If connect() Then
                With mysqlconn
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectAllProductItemsByCategoryID"
                    .Parameters.AddWithValue("pCategoryID", Inventory.Category.itemcategoryid)
                    ds = .ExecuteReader
                    Dim charges As New ArrayList
                    Do While ds.Read
                        ' Unlike selectAllcharges, this mapping fills rate (NULL becomes 1), the
                        ' currency symbol and the cost and sale accounts, and still sets
                        ' ItemCategory, ProductCode and ExtraChargeDescription.
                        Dim a As New productItem(ds("ProductItemID"), ds("chargename"), ds("chargetype"),
                                                 New taxtable(ds("taxTableID"), ds("taxTableName"), Nothing), IIf(ds("rate") Is DBNull.Value, 1, ds("rate")),
                                                 New freightcurrency(0, "", 0, ds("currencysymbol"), Nothing, Date.MinValue, "", ""), 0,
                                                 New chargeunitmeasure(0, ds("chargeunitmeasure")),
                                                 New accountItem(ds("accountItemId"), ds("accountItemName"), "", 0, Nothing, ""),
                                                 New account(ds("accountid"), ds("accountName"), ds("accountType"), 0, New accountcategory(ds("accountCategoryId"), ds("accountType")), Nothing, "", "", 0, 0, Date.MinValue, "", "", ""), ds("CType"),
                                                 New inventory(0, ds("CurCostPrice"), ds("Qty"),
                                                    New accountItem(ds("costAccountItemID"), ds("costAccountItemName"), "", 0,
                                                        New account(ds("costAccountID"), ds("costAccountName"), ds("costAccountType"), 0, Nothing, Nothing, "", "", 0, 0, Date.MinValue, "", "", ""), ""),
                                                    New account(ds("saleAccountID"), ds("saleAccountName"), ds("saleAccountType"), 0, Nothing, Nothing, "", "", 0, 0, Date.MinValue, "", "", ""),
                                                    Nothing, ds("ProductCode"), ds("ReorderLevel"),
                                                    False,
                                                    New itemcategory(ds("CategoryID"), ds("ItemCategoryName")), 0,
                                                    New freightcurrency(0, "", 0, ds("CostPriceCurrency"), Nothing, Date.MinValue, "", ""),
                                                    Nothing, Nothing, Date.MinValue, 0, 0),
                                        Nothing,
                                     New itemcategory(ds("CategoryID"), ds("ItemCategoryName")), ds("ProductCode"),
                                        New chargeExtraDescription(ds("ExtraDescriptionID"), ds("ExtraDescription")))
                        charges.Add(a)
                    Loop
                    ds.Close()
                    Return charges
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mysqlconn.Connection IsNot Nothing Then mysqlconn.Connection.Close()
            mysqlconn.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Loads income charges through selectIncomeCharges, including the inventory id, the
    ''' weighted-average cost column and the exchange rates of both currencies.
    ''' </summary>
    Function selectIncomecharges() As ArrayList
        Dim ds As MySqlDataReader
        Dim mysqlconn As New MySqlCommand
        Try
            If connect() Then
                With mysqlconn
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectIncomeCharges"
                    ds = .ExecuteReader
                    Dim charges As New ArrayList
                    Do While ds.Read
                        ' RateCurrency carries only the exchangeRate column, and the inventory's
                        ' currency carries CostPriceExchangeRate and CostPriceCurrency, so neither
                        ' currency has an id to send back.
                        Dim a As New productItem(ds("ProductItemID"), ds("chargename"), ds("chargetype"),
                                                 New taxtable(ds("taxTableID"), "", Nothing), IIf(ds("rate") Is DBNull.Value, 1, ds("rate")),
                                                New freightcurrency(0, "", ds("exchangeRate"), "", Nothing, Date.MinValue, "", ""), 0,
                                                 New chargeunitmeasure(0, ds("chargeunitmeasure")),
                                                 New accountItem(ds("accountItemId"), ds("accountItemName"), "", 0, Nothing, ""),
                                                  New account(ds("accountid"), ds("accountName"), ds("accountType"), 0, New accountcategory(ds("accountCategoryId"), ds("accountType")), Nothing, "", "", 0, 0, Date.MinValue, "", "", ""), ds("CType"),
                                                  New inventory(ds("inventoryID"), ds("CostPrice"), ds("Qty"), Nothing, Nothing, Nothing, "", 1, False, Nothing, ds("WACostPrice"),
                                                  New freightcurrency(0, "", ds("CostPriceExchangeRate"), ds("CostPriceCurrency"), Nothing, Date.MinValue, "", ""), Nothing, Nothing, Date.MinValue, 0, 0))
                        charges.Add(a)
                    Loop
                    ds.Close()
                    Return charges
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' No parameters were added, so the Clear has nothing to remove here.
            mysqlconn.Parameters.Clear()
            If mysqlconn.Connection IsNot Nothing Then mysqlconn.Connection.Close()
            mysqlconn.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Row mapping identical to selectIncomecharges; only the procedure name differs, so both must
    ''' return the same columns.
    ''' </summary>
    Function selectIncomechargesMock() As ArrayList
        Dim ds As MySqlDataReader
        Dim mysqlconn As New MySqlCommand
        Try
            If connect() Then
                With mysqlconn
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectIncomeChargesMock"
                    ds = .ExecuteReader
                    Dim charges As New ArrayList
                    Do While ds.Read
                        Dim a As New productItem(ds("ProductItemID"), ds("chargename"), ds("chargetype"),
                                                 New taxtable(ds("taxTableID"), "", Nothing), IIf(ds("rate") Is DBNull.Value, 1, ds("rate")),
                                                New freightcurrency(0, "", ds("exchangeRate"), "", Nothing, Date.MinValue, "", ""), 0,
                                                 New chargeunitmeasure(0, ds("chargeunitmeasure")),
                                                 New accountItem(ds("accountItemId"), ds("accountItemName"), "", 0, Nothing, ""),
                                                  New account(ds("accountid"), ds("accountName"), ds("accountType"), 0, New accountcategory(ds("accountCategoryId"), ds("accountType")), Nothing, "", "", 0, 0, Date.MinValue, "", "", ""), ds("CType"),
                                                  New inventory(ds("inventoryID"), ds("CostPrice"), ds("Qty"), Nothing, Nothing, Nothing, "", 1, False, Nothing, ds("WACostPrice"),
                                                  New freightcurrency(0, "", ds("CostPriceExchangeRate"), ds("CostPriceCurrency"), Nothing, Date.MinValue, "", ""), Nothing, Nothing, Date.MinValue, 0, 0))
                        charges.Add(a)
                    Loop
                    ds.Close()
                    Return charges
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            mysqlconn.Parameters.Clear()
            If mysqlconn.Connection IsNot Nothing Then mysqlconn.Connection.Close()
            mysqlconn.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Row mapping identical to selectIncomecharges, read from selectIncomeChargesEldatix; any
    ''' column missing from that result makes the reader raise and the method return Nothing.
    ''' </summary>
    Function selectIncomechargesEldatix() As ArrayList
        Dim ds As MySqlDataReader
        Dim mysqlconn As New MySqlCommand
        Try
            If connect() Then
                With mysqlconn
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectIncomeChargesEldatix"
                    ds = .ExecuteReader
                    Dim charges As New ArrayList
                    Do While ds.Read
                        Dim a As New productItem(ds("ProductItemID"), ds("chargename"), ds("chargetype"),
                                                 New taxtable(ds("taxTableID"), "", Nothing), IIf(ds("rate") Is DBNull.Value, 1, ds("rate")),
                                                New freightcurrency(0, "", ds("exchangeRate"), "", Nothing, Date.MinValue, "", ""), 0,
                                                 New chargeunitmeasure(0, ds("chargeunitmeasure")),
                                                 New accountItem(ds("accountItemId"), ds("accountItemName"), "", 0, Nothing, ""),
                                                  New account(ds("accountid"), ds("accountName"), ds("accountType"), 0, New accountcategory(ds("accountCategoryId"), ds("accountType")), Nothing, "", "", 0, 0, Date.MinValue, "", "", ""), ds("CType"),
                                                  New inventory(ds("inventoryID"), ds("CostPrice"), ds("Qty"), Nothing, Nothing, Nothing, "", 1, False, Nothing, ds("WACostPrice"),
                                                  New freightcurrency(0, "", ds("CostPriceExchangeRate"), ds("CostPriceCurrency"), Nothing, Date.MinValue, "", ""), Nothing, Nothing, Date.MinValue, 0, 0))
                        charges.Add(a)
                    Loop
                    ds.Close()
                    Return charges
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            mysqlconn.Parameters.Clear()
            If mysqlconn.Connection IsNot Nothing Then mysqlconn.Connection.Close()
            mysqlconn.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Row mapping identical to selectIncomecharges, read from selectIncomeChargesEldatixTerm2.
    ''' </summary>
    Function selectIncomechargesEldatixTerm2() As ArrayList
        Dim ds As MySqlDataReader
        Dim mysqlconn As New MySqlCommand
        Try
            If connect() Then
                With mysqlconn
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectIncomeChargesEldatixTerm2"
                    ds = .ExecuteReader
                    Dim charges As New ArrayList
                    Do While ds.Read
                        Dim a As New productItem(ds("ProductItemID"), ds("chargename"), ds("chargetype"),
                                                 New taxtable(ds("taxTableID"), "", Nothing), IIf(ds("rate") Is DBNull.Value, 1, ds("rate")),
                                                New freightcurrency(0, "", ds("exchangeRate"), "", Nothing, Date.MinValue, "", ""), 0,
                                                 New chargeunitmeasure(0, ds("chargeunitmeasure")),
                                                 New accountItem(ds("accountItemId"), ds("accountItemName"), "", 0, Nothing, ""),
                                                  New account(ds("accountid"), ds("accountName"), ds("accountType"), 0, New accountcategory(ds("accountCategoryId"), ds("accountType")), Nothing, "", "", 0, 0, Date.MinValue, "", "", ""), ds("CType"),
                                                  New inventory(ds("inventoryID"), ds("CostPrice"), ds("Qty"), Nothing, Nothing, Nothing, "", 1, False, Nothing, ds("WACostPrice"),
                                                  New freightcurrency(0, "", ds("CostPriceExchangeRate"), ds("CostPriceCurrency"), Nothing, Date.MinValue, "", ""), Nothing, Nothing, Date.MinValue, 0, 0))
                        charges.Add(a)
                    Loop
                    ds.Close()
                    Return charges
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            mysqlconn.Parameters.Clear()
            If mysqlconn.Connection IsNot Nothing Then mysqlconn.Connection.Close()
            mysqlconn.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Loads charges through selectExpensesForm with chargeRate 0, no currency, wihtax 0, an
    ''' account category with an empty name, and an inventory holding cost price and quantity.
    ''' </summary>
    Function selectAllExpenses() As ArrayList
        Dim ds As MySqlDataReader
        Dim mysqlconn As New MySqlCommand
        Try
            If connect() Then
                With mysqlconn
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectExpensesForm"
                    ds = .ExecuteReader
                    Dim charges As New ArrayList
                    Do While ds.Read
                        Dim a As New productItem(ds("ProductItemID"), ds("chargename"), ds("chargetype"),
                                                 New taxtable(ds("TaxTableID"), "", Nothing), 0, Nothing, 0,
                                                 New chargeunitmeasure(0, ds("chargeunitmeasure")),
                                                 New accountItem(ds("accountItemId"), ds("accountItemName"), "", 0, Nothing, ""),
                                              New account(ds("accountid"), ds("accountName"), ds("accountType"), 0, New accountcategory(ds("accountCategoryId"), ""), Nothing, "", "", 0, 0, Date.MinValue, "", "", ""),
                                              ds("CType"), New inventory(0, ds("CostPrice"), ds("Qty"), Nothing, Nothing, Nothing, "", 1, False, Nothing, 0, Nothing, Nothing, Nothing, Date.MinValue, 0, 0))
                        charges.Add(a)
                    Loop
                    ds.Close()
                    Return charges
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mysqlconn.Connection IsNot Nothing Then mysqlconn.Connection.Close()
            mysqlconn.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Same row mapping as selectAllExpenses, read from selectEmployeeSponsoredExpenses.
    ''' </summary>
    Function selectEmployeeSponsoredExpenses() As ArrayList
        Dim ds As MySqlDataReader
        Dim mysqlconn As New MySqlCommand
        Try
            If connect() Then
                With mysqlconn
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectEmployeeSponsoredExpenses"
                    ds = .ExecuteReader
                    Dim charges As New ArrayList
                    Do While ds.Read
                        Dim a As New productItem(ds("ProductItemID"), ds("chargename"), ds("chargetype"),
                                                 New taxtable(ds("TaxTableID"), "", Nothing), 0, Nothing, 0,
                                                 New chargeunitmeasure(0, ds("chargeunitmeasure")),
                                                 New accountItem(ds("accountItemId"), ds("accountItemName"), "", 0, Nothing, ""),
                                              New account(ds("accountid"), ds("accountName"), ds("accountType"), 0, New accountcategory(ds("accountCategoryId"), ""), Nothing, "", "", 0, 0, Date.MinValue, "", "", ""),
                                              ds("CType"), New inventory(0, ds("CostPrice"), ds("Qty"), Nothing, Nothing, Nothing, "", 1, False, Nothing, 0, Nothing, Nothing, Nothing, Date.MinValue, 0, 0))
                        charges.Add(a)
                    Loop
                    ds.Close()
                    Return charges
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mysqlconn.Connection IsNot Nothing Then mysqlconn.Connection.Close()
            mysqlconn.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Items from selectFixedAssetCharges get no unit measure and no inventory, so Inventory stays
    ''' Nothing and the methods that read it cannot be called on them.
    ''' </summary>
    Function selectFixedAssetCharges() As ArrayList
        Dim ds As MySqlDataReader
        Dim mysqlconn As New MySqlCommand
        Try
            If connect() Then
                With mysqlconn
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectFixedAssetCharges"
                    ds = .ExecuteReader
                    Dim charges As New ArrayList
                    Do While ds.Read
                        ' The account is built without a category here, unlike the expense
                        ' loaders.
                        Dim a As New productItem(ds("ProductItemID"), ds("chargename"), ds("chargetype"),
                                                 New taxtable(ds("TaxTableID"), "", Nothing), 0, Nothing, 0, Nothing,
                                                 New accountItem(ds("accountItemId"), ds("accountItemName"), "", 0, Nothing, ""),
                                              New account(ds("accountid"), ds("accountName"), ds("accountType"), 0, Nothing, Nothing, "", "", 0, 0, Date.MinValue, "", "", ""),
                                                  ds("CType"))
                        charges.Add(a)
                    Loop
                    ds.Close()
                    Return charges
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mysqlconn.Connection IsNot Nothing Then mysqlconn.Connection.Close()
            mysqlconn.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same row mapping as selectAllExpenses, read from selectExpenseAccountCharges.
    ''' </summary>
    Function selectExpensesCharges() As ArrayList
        Dim ds As MySqlDataReader
        Dim mysqlconn As New MySqlCommand
        Try
            If connect() Then
                With mysqlconn
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectExpenseAccountCharges"
                    ds = .ExecuteReader
                    Dim charges As New ArrayList
                    Do While ds.Read
                        Dim a As New productItem(ds("ProductItemID"), ds("chargename"), ds("chargetype"),
                                                 New taxtable(ds("TaxTableID"), "", Nothing), 0, Nothing, 0,
                                                 New chargeunitmeasure(0, ds("chargeunitmeasure")),
                                                 New accountItem(ds("accountItemId"), ds("accountItemName"), "", 0, Nothing, ""),
                                              New account(ds("accountid"), ds("accountName"), ds("accountType"), 0, New accountcategory(ds("accountCategoryId"), ""), Nothing, "", "", 0, 0, Date.MinValue, "", "", ""),
                                              ds("CType"), New inventory(0, ds("CostPrice"), ds("Qty"), Nothing, Nothing, Nothing, "", 1, False, Nothing, 0, Nothing, Nothing, Nothing, Date.MinValue, 0, 0))
                        charges.Add(a)
                    Loop
                    ds.Close()
                    Return charges
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mysqlconn.Connection IsNot Nothing Then mysqlconn.Connection.Close()
            mysqlconn.Dispose()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Expense account charges filtered by this instance's ChargeType, which must be set first; the
    ''' row mapping matches selectAllExpenses.
    ''' </summary>
    Function selectExpensesChargesByType() As ArrayList
        Dim ds As MySqlDataReader
        Dim mysqlconn As New MySqlCommand
        Try
            If connect() Then
                With mysqlconn
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectExpenseAccountChargesByType"
                    ' The filter value is read from the calling instance, not passed as an
                    ' argument.
                    .Parameters.AddWithValue("pChargeType", ChargeType)
                    ds = .ExecuteReader
                    Dim charges As New ArrayList
                    Do While ds.Read
                        Dim a As New productItem(ds("ProductItemID"), ds("chargename"), ds("chargetype"),
                                                 New taxtable(ds("TaxTableID"), "", Nothing), 0, Nothing, 0,
                                                 New chargeunitmeasure(0, ds("chargeunitmeasure")),
                                                 New accountItem(ds("accountItemId"), ds("accountItemName"), "", 0, Nothing, ""),
                                              New account(ds("accountid"), ds("accountName"), ds("accountType"), 0, New accountcategory(ds("accountCategoryId"), ""), Nothing, "", "", 0, 0, Date.MinValue, "", "", ""),
                                              ds("CType"), New inventory(0, ds("CostPrice"), ds("Qty"), Nothing, Nothing, Nothing, "", 1, False, Nothing, 0, Nothing, Nothing, Nothing, Date.MinValue, 0, 0))
                        charges.Add(a)
                    Loop
                    ds.Close()
                    Return charges
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mysqlconn.Connection IsNot Nothing Then mysqlconn.Connection.Close()
            mysqlconn.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Items get neither CType nor inventory, so ChargeType stays "" and Inventory stays Nothing.
    ''' </summary>
    Function selectCurrentAssetCharges() As ArrayList
        Dim ds As MySqlDataReader
        Dim mysqlconn As New MySqlCommand
        Try
            If connect() Then
                With mysqlconn
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectCurrentAssetAccountCharges"
                    ds = .ExecuteReader
                    Dim charges As New ArrayList
                    Do While ds.Read
                        Dim a As New productItem(ds("ProductItemID"), ds("chargename"), ds("chargetype"),
                                                 New taxtable(ds("TaxTableID"), "", Nothing), 0, Nothing, 0, Nothing,
                                                 New accountItem(ds("accountItemId"), ds("accountItemName"), "", 0, Nothing, ""),
                                              New account(ds("accountid"), ds("accountName"), ds("accountType"), 0, New accountcategory(ds("accountCategoryId"), ""), Nothing, "", "", 0, 0, Date.MinValue, "", "", ""))
                        charges.Add(a)
                    Loop
                    ds.Close()
                    Return charges
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mysqlconn.Connection IsNot Nothing Then mysqlconn.Connection.Close()
            mysqlconn.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists charge rates for the currency in RateCurrency.freightcurrencyid, so RateCurrency must
    ''' be set on the calling instance.
    ''' </summary>
    Function selectRateChargesbyCurrency() As ArrayList
        Dim ds As MySqlDataReader
        Dim mysqlconn As New MySqlCommand
        Try
            If connect() Then
                With mysqlconn
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectchargeratesbyCurrency"
                    .Parameters.AddWithValue("pcurrencyid", RateCurrency.freightcurrencyid)
                    ds = .ExecuteReader
                    Dim charges As New ArrayList
                    Do While ds.Read
                        ' Each item's currency carries only freightcurrencyid, with a NULL rate
                        ' read as 1, and the account category takes its name from
                        ' accountCategoryName rather than accountType.
                        Dim a As New productItem(ds("ProductItemID"), ds("chargename"), ds("chargetype"),
                                                 New taxtable(ds("taxTableID"), ds("taxTableName"), Nothing), IIf(ds("rate") Is DBNull.Value, 1, ds("rate")),
                                                 New freightcurrency(ds("freightcurrencyid"), "", 0, "", Nothing, Date.MinValue, "", ""),
                                                 Nothing,
                                                 New chargeunitmeasure(0, ds("chargeunitmeasure")),
                                                   New accountItem(ds("accountItemId"), ds("accountItemName"), "", 0, Nothing, ""),
                                                   New account(ds("accountid"), ds("accountName"), ds("accountType"), 0, New accountcategory(ds("accountCategoryId"), ds("accountCategoryName")), Nothing, "", "", 0, 0, Date.MinValue, "", "", ""))
                        charges.Add(a)
                    Loop
                    ds.Close()
                    Return charges
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mysqlconn.Connection IsNot Nothing Then mysqlconn.Connection.Close()
            mysqlconn.Dispose()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Runs the selectExpenseCharges procedure despite the method's name; each item gets id, name,
    ''' type and a tax table holding only the taxTable id.
    ''' </summary>
    Function selectdisbursements() As ArrayList
        Dim ds As MySqlDataReader
        Dim mysqlconn As New MySqlCommand
        Try
            If connect() Then
                With mysqlconn
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectExpenseCharges"
                    ds = .ExecuteReader
                    Dim charges As New ArrayList
                    Do While ds.Read
                        ' ds!taxTable is VB's dictionary-access form and reads the same column as
                        ' ds("taxTable").
                        Dim a As New productItem(ds("ProductItemID"), ds("chargename"), ds("chargetype"),
                                                 New taxtable(ds!taxTable, "", Nothing))
                        charges.Add(a)
                    Loop
                    ds.Close()
                    Return charges
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mysqlconn.Connection IsNot Nothing Then mysqlconn.Connection.Close()
            mysqlconn.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the rows of the charges table whose chargetype is 'c', filled like
    ''' selectdisbursements.
    ''' </summary>
    Function selectcharges() As ArrayList
        Dim ds As MySqlDataReader
        Dim mysqlconn As New MySqlCommand
        Try
            If connect() Then
                With mysqlconn
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' The filter is a fixed literal, so no parameters are needed; this reads the
                    ' charges table directly rather than through a procedure or the vwcharges
                    ' view.
                    .CommandText = "select * from charges where chargetype = 'c' "
                    ds = .ExecuteReader
                    Dim charges As New ArrayList
                    Do While ds.Read
                        Dim a As New productItem(ds("ProductItemID"), ds("chargename"), ds("chargetype"),
                                                 New taxtable(ds!taxTable, "", Nothing))
                        charges.Add(a)
                    Loop
                    ds.Close()
                    Return charges
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mysqlconn.Connection IsNot Nothing Then mysqlconn.Connection.Close()
            mysqlconn.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns a new item whose wihtax holds the percent column for this ProductItemid; all its
    ''' other fields are empty or 0.
    ''' </summary>
    Function selectwhtPercent() As productItem
        Dim ds As MySqlDataReader
        Dim mysqlconn As New MySqlCommand
        Try
            If connect() Then
                With mysqlconn
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' Plain SQL with a named parameter, so ProductItemid must be set on the
                    ' instance before the call.
                    .CommandText = "select percent from with_holdingtaxes where ProductItemID = @pProductItemID"
                    .Parameters.AddWithValue("@pProductItemID", ProductItemid)
                    ds = .ExecuteReader

                    Do While ds.Read
                        ' The percent value goes in as the seventh constructor argument, pWhTax,
                        ' and a NULL percent becomes 0.
                        Dim com As New productItem(0, "", "", Nothing, 0, Nothing,
                                                  IIf(ds("percent") Is DBNull.Value, 0, ds("percent")))

                        ' Returning inside the loop means only the first matching row is used,
                        ' even if several exist.
                        Return com
                    Loop
                    ds.Close()
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mysqlconn.Connection IsNot Nothing Then mysqlconn.Connection.Close()
            mysqlconn.Dispose()
        End Try
        ' Reached when no row matches, connect() fails or an exception was shown, so Nothing
        ' covers all three.
        Return Nothing
    End Function


    ''' <summary>
    ''' Updates name (title-cased), type, tax table, rate, currency and accounts through
    ''' editchargeMultiCurrency; returns 1 after the procedure has run and 0 otherwise.
    ''' </summary>
    Public Function editProductItem() As Integer
        Dim mysqlcomm As New MySqlCommand
        Try
            If connect() = True Then
                With mysqlcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editchargeMultiCurrency"

                    .Parameters.AddWithValue("pProductItemID", ProductItemid)
                    .Parameters.AddWithValue("ptype", type)
                    .Parameters.AddWithValue("pname", titlecase.ToTitleCase(chargename))
                    .Parameters.AddWithValue("ptaxTable", If(taxTable Is Nothing, Nothing, CObj(taxTable.taxTableID)))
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
        Finally
            If mysqlcomm.Connection IsNot Nothing Then mysqlcomm.Connection.Close()
            mysqlcomm.Dispose()
        End Try
        ' Covers both a failed connect() and a reported exception, since the Catch has no Return
        ' of its own.
        Return 0
    End Function

    ''' <summary>
    ''' Updates through editchargeMultiCurrencyWht with wht taken from the argument and the name
    ''' sent without title casing; taxTable must be set because its id is read directly.
    ''' </summary>
    Public Function editProductItem(wht As Decimal) As Integer
        Dim mysqlcomm As New MySqlCommand
        Try
            If connect() = True Then
                With mysqlcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editchargeMultiCurrencyWht"

                    .Parameters.AddWithValue("pProductItemID", ProductItemid)
                    .Parameters.AddWithValue("ptype", type)
                    .Parameters.AddWithValue("pname", chargename)
                    .Parameters.AddWithValue("ptaxTableID", taxTable.taxTableID)
                    .Parameters.AddWithValue("pchargerate", chargeRate)
                    .Parameters.AddWithValue("prateCurrencyid", RateCurrency.freightcurrencyid)
                    .Parameters.AddWithValue("pwht", wht)
                    .Parameters.AddWithValue("pAccountId", Account.accountId)
                    .Parameters.AddWithValue("paccountItemId", accountItem.AccountItemId)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mysqlcomm.Connection IsNot Nothing Then mysqlcomm.Connection.Close()
            mysqlcomm.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' An Integer argument widens to Decimal but would need narrowing to String, so overload
    ''' resolution picks editProductItem(wht) for it; only a String reaches this overload. It sends
    ''' oldname and no account parameters.
    ''' </summary>
    Public Function editProductItem(ByVal oldname As String) As Integer
        Dim mysqlcomm As New MySqlCommand

        Try
            If connect() = True Then
                With mysqlcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editchargeMultiCurrency"

                    .Parameters.AddWithValue("pProductItemID", ProductItemid)
                    .Parameters.AddWithValue("ptype", type)
                    .Parameters.AddWithValue("pname", titlecase.ToTitleCase(chargename))
                    ' A missing tax table is sent as a null reference, as in addProductItem().
                    .Parameters.AddWithValue("ptaxTable", If(taxTable Is Nothing, Nothing, CObj(taxTable.taxTableID)))
                    .Parameters.AddWithValue("poldname", oldname)
                    .Parameters.AddWithValue("pchargerate", chargeRate)
                    .Parameters.AddWithValue("prateCurrencyid", RateCurrency.freightcurrencyid)

                    .ExecuteNonQuery()
                    Return 1
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mysqlcomm.Connection IsNot Nothing Then mysqlcomm.Connection.Close()
            mysqlcomm.Dispose()
        End Try
        Return 0
    End Function


    ''' <summary>
    ''' Fullest update, through EditProductItem. It adds oldname to the same inventory-derived
    ''' parameters as addProductItem(wht), so Inventory with CPCurrency, SaleAccount, CostAccount
    ''' and Category, plus taxTable and ExtraChargeDescription, must all be set.
    ''' </summary>
    Public Function editProductItem(ByVal oldname As String, wht As Decimal) As Integer
        Dim mysqlcomm As New MySqlCommand

        Try
            If connect() = True Then
                With mysqlcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "EditProductItem"

                    .Parameters.AddWithValue("pProductItemID", ProductItemid)
                    .Parameters.AddWithValue("ptype", type)
                    .Parameters.AddWithValue("pname", titlecase.ToTitleCase(chargename))
                    .Parameters.AddWithValue("ptaxTableID", taxTable.taxTableID)
                    .Parameters.AddWithValue("poldname", oldname)
                    .Parameters.AddWithValue("pchargerate", chargeRate)
                    .Parameters.AddWithValue("prateCurrencyid", RateCurrency.freightcurrencyid)

                    ' The cost price currency comes from the inventory, while prateCurrencyid
                    ' above comes from RateCurrency.
                    .Parameters.AddWithValue("pCPCurrencyid", Inventory.CPCurrency.freightcurrencyid)
                    .Parameters.AddWithValue("pwht", wht)
                    .Parameters.AddWithValue("pUnitMeasureId", Unitmeasure.chargeunitmeasureid)
                    .Parameters.AddWithValue("pAccountId", Account.accountId)
                    .Parameters.AddWithValue("paccountItemId", accountItem.AccountItemId)
                    .Parameters.AddWithValue("pChargetype", ChargeType)

                    .Parameters.AddWithValue("pQty", Inventory.Qty)
                    .Parameters.AddWithValue("pCostPrice", Inventory.CostPrice)
                    .Parameters.AddWithValue("pProductCode", Inventory.ProductCode)
                    .Parameters.AddWithValue("pReorderLevel", Inventory.ReorderLevel)
                    .Parameters.AddWithValue("pReorderLevelForAll", Inventory.SetAllReorderQty)
                    .Parameters.AddWithValue("pSaleAccountID", Inventory.SaleAccount.accountId)
                    .Parameters.AddWithValue("pCostAccountId", Inventory.CostAccount.accountId)
                    .Parameters.AddWithValue("pCostAccountItemId", Inventory.CostAccount.AccountItemId)
                    ' Category comes from Inventory.Category, not from ItemCategory.
                    .Parameters.AddWithValue("pCategoryId", Inventory.Category.itemcategoryid)
                    .Parameters.AddWithValue("pExtraDescriptionID", Me.ExtraChargeDescription.chargeExtraDescriptionID)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mysqlcomm.Connection IsNot Nothing Then mysqlcomm.Connection.Close()
            mysqlcomm.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Changes only the tax table of the item with this ProductItemid; taxTable must be set,
    ''' because its id is read directly.
    ''' </summary>
    Public Function editchargeTaxTable() As Integer
        Dim mysqlcomm As New MySqlCommand

        Try
            If connect() = True Then
                With mysqlcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editchargeTaxtable"

                    .Parameters.AddWithValue("pProductItemID", ProductItemid)
                    .Parameters.AddWithValue("ptaxTableID", taxTable.taxTableID)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mysqlcomm.Connection IsNot Nothing Then mysqlcomm.Connection.Close()
            mysqlcomm.Dispose()
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Deletes the item with this ProductItemid and returns the count ExecuteNonQuery reports, 0 on
    ''' an exception and the default 0 when connect() fails.
    ''' </summary>
    Public Function deleteProductItem() As Integer
        Dim res As Integer
        Dim mysqlcomm As New MySqlCommand

        Try
            If connect() = True Then
                With mysqlcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteproductitem"
                    .Parameters.AddWithValue("pProductItemID", ProductItemid)

                    ' The count is whatever the provider reports for the procedure, so callers
                    ' should not read it as an exact number of deleted items.
                    res = .ExecuteNonQuery()
                    Return res
                End With
            End If
        Catch ex As Exception
            ' This is the only method here that shows its error with an exclamation style.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If mysqlcomm.Connection IsNot Nothing Then mysqlcomm.Connection.Close()
            mysqlcomm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Async loader for the products of the store given by storeID, which comes from the argument
    ''' rather than Inventory.Store.
    ''' </summary>
    Public Async Function selectStoreCharges(storeID As Integer) As Task(Of ArrayList)
        Dim ds As MySqlDataReader
        Dim mysqlconn As New MySqlCommand
        Try
            If connect() Then
                With mysqlconn
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectStoreProducts"
                    .Parameters.AddWithValue("pStoreID", storeID)
                    ' Only opening the reader is awaited; the rows are then read synchronously
                    ' with Read.
                    ds = Await .ExecuteReaderAsync
                    Dim charges As New ArrayList
                    Do While ds.Read
                        Dim com As New productItem(ds("ProductItemID"), ds("chargename"), ds("chargetype"), New taxtable(ds("TaxTableID"), "", Nothing), Nothing, Nothing,
                                                        Nothing,
                                                        New chargeunitmeasure(0, ds("chargeunitmeasure")),
                                                        New accountItem(ds("accountItemId"), ds("accountItemName"), "", 0, Nothing, ""),
                                                     New account(ds("accountid"), ds("accountName"), ds("accountType"), 0, New accountcategory(ds("accountCategoryId"), ""), Nothing, "", "", 0, 0, Date.MinValue, "", "", ""),
                                                     ds("CType"), New inventory(0, ds("CostPrice"), ds("Qty"), Nothing, Nothing, Nothing, "", 1, False, Nothing, 0, Nothing, Nothing, Nothing, Date.MinValue, 0, 0))
                        charges.Add(com)

                    Loop
                    ds.Close()
                    Return charges
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' On an exception the returned task completes with Nothing rather than faulting, so
            ' callers must check the result.
            Return Nothing
        Finally
            If mysqlconn.Connection IsNot Nothing Then mysqlconn.Connection.Close()
            mysqlconn.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Async loader for the items returned by selectPOProductItems, filled the same way as
    ''' selectStoreCharges but with no filter.
    ''' </summary>
    Public Async Function selectProductCharges() As Task(Of ArrayList)
        Dim ds As MySqlDataReader
        Dim mysqlconn As New MySqlCommand
        Try
            If connect() Then
                With mysqlconn
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' No parameters are added, so every row the procedure returns becomes an item.
                    .CommandText = "selectPOProductItems"

                    ds = Await .ExecuteReaderAsync
                    Dim charges As New ArrayList
                    Do While ds.Read
                        Dim com As New productItem(ds("ProductItemID"), ds("chargename"), ds("chargetype"), New taxtable(ds("TaxTableID"), "", Nothing), Nothing, Nothing,
                                                        Nothing,
                                                        New chargeunitmeasure(0, ds("chargeunitmeasure")),
                                                        New accountItem(ds("accountItemId"), ds("accountItemName"), "", 0, Nothing, ""),
                                                     New account(ds("accountid"), ds("accountName"), ds("accountType"), 0, New accountcategory(ds("accountCategoryId"), ""), Nothing, "", "", 0, 0, Date.MinValue, "", "", ""),
                                                     ds("CType"), New inventory(0, ds("CostPrice"), ds("Qty"), Nothing, Nothing, Nothing, "", 1, False, Nothing, 0, Nothing, Nothing, Nothing, Date.MinValue, 0, 0))
                        charges.Add(com)

                    Loop
                    ds.Close()
                    Return charges
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mysqlconn.Connection IsNot Nothing Then mysqlconn.Connection.Close()
            mysqlconn.Dispose()
        End Try
        Return Nothing
    End Function

End Class
