' Holds one stock record and moves it to and from a MySQL database, mostly through stored
' procedures plus one query built in code. The record covers price, quantity, reorder level,
' accounts, product, category, store and supplier. Each data method follows the same pattern: call
' connect(), attach the shared _cn to a new command, run it, then in Finally close that connection
' and dispose the command. List loaders copy each row into a fresh inventory through the long
' optional-parameter constructor and return an ArrayList, while writers send the current object's
' properties. Errors raised inside the Try are shown with MsgBox and turned into Nothing, False or
' 0 instead of propagating.
Imports MySql.Data.MySqlClient

''' <summary>
''' Marked Serializable, so binary serialization writes every field, including the referenced
''' account, productItem, itemcategory, location, supplier and freightcurrency objects; each of
''' those types must also be serializable for that to succeed.
''' </summary>
<Serializable()> Public Class inventory
    Private _inventoryID As Integer
    Private _CPCurrency As freightcurrency
    Private _costPrice As Decimal
    Private _wacostPrice As Decimal
    Private _qty As Integer
    Private _costAccount As account
    Private _saleAccount As account
    Private _ProductItem As productItem
    Private _code As String
    Private _reorder As Integer
    Private _setAllReorderQty As Boolean
    Private _category As itemcategory
    Private _Store As location
    Private _Supplier As supplier
    ''' <summary>
    ''' Date is a value type, so an unset date is Date.MinValue rather than Nothing; the
    ''' constructor's default of Nothing produces that same value.
    ''' </summary>
    Private _LastStockDate As Date
    ''' <summary>
    ''' Among this class's loaders only selectinventory fills these two; every other loader leaves
    ''' them at 0.
    ''' </summary>
    Private _avgMthlyIssue As Decimal
    Private _maxStockQty As Decimal
    Public Property AvgMthlyIssue As Decimal
        Get
            Return _avgMthlyIssue
        End Get
        Set(ByVal value As Decimal)
            _avgMthlyIssue = value
        End Set
    End Property
    Public Property MaxStockQty As Decimal
        Get
            Return _maxStockQty
        End Get
        Set(ByVal value As Decimal)
            _maxStockQty = value
        End Set
    End Property
    Public Property CPCurrency() As freightcurrency
        Get
            Return _CPCurrency
        End Get
        Set(ByVal value As freightcurrency)
            _CPCurrency = value
        End Set
    End Property
    Public Property SetAllReorderQty() As Boolean
        Get
            Return _setAllReorderQty
        End Get
        Set(ByVal value As Boolean)
            _setAllReorderQty = value
        End Set
    End Property
    Public Property ProductCode() As String
        Get
            Return _code
        End Get
        Set(ByVal value As String)
            _code = value
        End Set
    End Property
    Public Property SaleAccount() As account
        Get
            Return _saleAccount
        End Get
        Set(ByVal value As account)
            _saleAccount = value
        End Set
    End Property
    Public Property Category() As itemcategory
        Get
            Return _category
        End Get
        Set(ByVal value As itemcategory)
            _category = value
        End Set
    End Property
    Public Property CostAccount() As account
        Get
            Return _costAccount
        End Get
        Set(ByVal value As account)
            _costAccount = value
        End Set
    End Property
    Public Property inventoryID() As Integer
        Get
            Return _inventoryID
        End Get
        Set(ByVal value As Integer)
            _inventoryID = value
        End Set
    End Property

    Public Property ProductItem() As productItem
        Get
            Return _ProductItem
        End Get
        Set(ByVal value As productItem)
            _ProductItem = value
        End Set
    End Property

    Public Property CostPrice() As Decimal
        Get
            Return _costPrice
        End Get
        Set(ByVal value As Decimal)
            _costPrice = value
        End Set
    End Property
    Public Property WACostPrice() As Decimal
        Get
            Return _wacostPrice
        End Get
        Set(ByVal value As Decimal)
            _wacostPrice = value
        End Set
    End Property
    Public Property Qty() As Integer
        Get
            Return _qty
        End Get
        Set(ByVal value As Integer)
            _qty = value
        End Set
    End Property
    Public Property ReorderLevel() As Decimal
        Get
            Return _reorder
        End Get
        Set(ByVal value As Decimal)
            ' The Decimal is narrowed into the Integer field, rounding to the nearest whole number
            ' with halves to even: 2.5 stores 2, 3.5 stores 4, and the getter returns the rounded
            ' value. A value beyond the Integer range throws OverflowException.
            _reorder = value
        End Set
    End Property
    Public Property Store() As location
        Get
            Return _Store
        End Get
        Set(ByVal value As location)
            _Store = value
        End Set
    End Property
    Public Property Supplier() As supplier
        Get
            Return _Supplier
        End Get
        Set(ByVal value As supplier)
            _Supplier = value
        End Set
    End Property
    Public Property LastStockDate() As Date
        Get
            Return _LastStockDate
        End Get
        Set(ByVal value As Date)
            _LastStockDate = value
        End Set
    End Property
    ''' <summary>
    ''' Culture is fixed to en-US with user overrides off (the False argument), so casing through
    ''' this TextInfo does not follow the machine's regional settings.
    ''' </summary>
    Dim titlecase As Globalization.TextInfo = New Globalization.CultureInfo("en-US", False).TextInfo
    ''' <summary>
    ''' Loaders call this positionally and skip slots with empty commas, so the parameter order is
    ''' relied on below. Omitted references stay Nothing, numbers 0, ReorderLevel 1 and
    ''' LastStockDate Date.MinValue.
    ''' </summary>
    Sub New(Optional ByVal pinventoryID As Integer = 0, Optional ByVal pcostPrice As Decimal = 0, Optional ByVal pQty As Integer = 0,
            Optional ByVal pCostaccount As account = Nothing, Optional ByVal pSaleAccount As account = Nothing,
            Optional ByVal pProductItem As productItem = Nothing, Optional ByVal pProductCode As String = "",
            Optional ByVal pReorderLevel As Integer = 1, Optional ByVal pSetAllReorderQty As Boolean = False,
            Optional ByVal pCategory As itemcategory = Nothing,
            Optional ByVal pWACostPrice As Decimal = 0, Optional ByVal pCPCurrency As freightcurrency = Nothing,
            Optional ByVal pStore As location = Nothing, Optional ByVal pSupplier As supplier = Nothing, Optional ByVal pLastStockDate As Date = Nothing, Optional pAvgMthlyIssue As Decimal = 0, Optional pMaxStockQty As Decimal = 0)
        inventoryID = pinventoryID
        CostPrice = pcostPrice
        Qty = pQty
        SaleAccount = pSaleAccount
        CostAccount = pCostaccount
        ProductItem = pProductItem
        ProductCode = pProductCode
        ReorderLevel = pReorderLevel
        SetAllReorderQty = pSetAllReorderQty
        Category = pCategory
        WACostPrice = pWACostPrice
        CPCurrency = pCPCurrency
        Store = pStore
        Supplier = pSupplier
        LastStockDate = pLastStockDate
        AvgMthlyIssue = pAvgMthlyIssue
        MaxStockQty = pMaxStockQty
    End Sub

    ''' <summary>
    ''' Lists quantities for one store via SelectStockForBalance, sending Store.locationid as
    ''' pStoreID and trnsDate as pYear, so Store must be set first. Each row yields only Qty and a
    ''' productItem built from ProductItemid, Chargename and a chargeunitmeasure created with 0 as
    ''' its first argument. Returns Nothing when connect() fails or anything throws, including a
    ''' Nothing Store.
    ''' </summary>
    Function selectProductStock(ByVal trnsDate As Date) As ArrayList
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectStockForBalance"
                    .Parameters.AddWithValue("pStoreID", Store.locationid)
                    .Parameters.AddWithValue("pYear", trnsDate)
                    Dim _dataReader As MySqlDataReader = .ExecuteReader()
                    Dim ctrls As New ArrayList
                    While _dataReader.Read
                        ' CInt on a NULL Qty throws InvalidCastException, which abandons the whole
                        ' read and returns Nothing.
                        Dim ctrl As New inventory(, , CInt(_dataReader("Qty")), Nothing, Nothing, New productItem(_dataReader("ProductItemid"),
                                                  _dataReader("Chargename"), , Nothing, , Nothing, ,
                                                                                                New chargeunitmeasure(0, _dataReader("chargeunitmeasure"))))
                        ctrls.Add(ctrl)
                    End While
                    _dataReader.Close()
                    ' The Finally still runs after this Return, closing the connection once every
                    ' row has been copied into the list.
                    Return ctrls
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            ' Connection is Nothing only if connect() returned False or threw before the
            ' assignment; otherwise the shared _cn is closed here, so the next call must go
            ' through connect() again.
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Inserts the current object through addinventory. ProductItem, SaleAccount, CostAccount with
    ''' its nested Account, and Category must all be set; a Nothing among them throws
    ''' NullReferenceException, which is shown and gives False. The cost account supplies two
    ''' values, its Account's id and its own AccountItemId. If connect() returns False the function
    ''' ends without a Return and yields the default False.
    ''' </summary>
    Function addinventory() As Boolean
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addinventory"
                    .Parameters.AddWithValue("pcostPrice", CostPrice)
                    .Parameters.AddWithValue("pQty", Qty)
                    .Parameters.AddWithValue("pProductItemID", ProductItem.ProductItemid)
                    .Parameters.AddWithValue("pSaleAccountid", SaleAccount.accountId)
                    .Parameters.AddWithValue("pCostAccountId", CostAccount.Account.accountId)
                    .Parameters.AddWithValue("pCostAccountItemId", CostAccount.AccountItemId)
                    .Parameters.AddWithValue("pProductCode", ProductCode)
                    .Parameters.AddWithValue("pReorderLevel", ReorderLevel)
                    .Parameters.AddWithValue("pCategoryID", Category.itemcategoryid)
                    .ExecuteNonQuery()
                    ' True only means ExecuteNonQuery did not throw; no affected row count is
                    ' checked.
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Searches the inventorys table for each space-separated word of sql inside costPrice or Qty.
    ''' Words and columns are all joined with OR, so a row matching any word in any column is
    ''' returned. Rows carry only inventoryID, costPrice, Qty and inventoryDate, so ReorderLevel is
    ''' 1. A Nothing sql throws on Trim and yields Nothing.
    ''' </summary>
    Public Function searchinventory(ByVal sql As String) As ArrayList
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    Dim status As String = ""
                    Dim sqlstr As String = ""
                    Dim sqland As String = ""
                    ' Extra spaces are dropped. Only an empty search yields an empty word. Its
                    ' pattern "%%" matches every row.
                    Dim sqls() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim clmns1() As String = {"costPrice", "Qty"}
                    ' paramNo keeps counting across words, so parameter names never repeat: two
                    ' words produce @p0 through @p3.
                    Dim paramNo As Integer = 0
                    For Each s As String In sqls
                        ' status is empty for the first word and ") or (" afterwards, closing one
                        ' word's group and opening the next.
                        sqlstr += status
                        sqland = ""
                        For Each slst As String In clmns1
                            sqlstr += sqland
                            ' Only fixed column names and generated parameter names go into the
                            ' SQL text; the search words reach the server solely as parameter
                            ' values wrapped in % wildcards.
                            sqlstr += slst & " like @p" & paramNo
                            .Parameters.AddWithValue("@p" & paramNo, "%" & s & "%")
                            paramNo += 1
                            sqland = " or "
                        Next
                        status = ") or ("
                    Next
                    ' Trace for sql = "12 5": the clause becomes ((costPrice like @p0 or Qty like
                    ' @p1) or (costPrice like @p2 or Qty like @p3)) with @p0 and @p1 bound to %12%
                    ' and @p2 and @p3 to %5%. The outer double parentheses pair with the ") or ("
                    ' separators.
                    sqlstr = "select * from inventorys where ((" & sqlstr & ")) order by Qty,costPrice"
                    .CommandText = sqlstr
                    .CommandType = CommandType.Text
                    Dim ctrls As New ArrayList
                    Dim _dataReader As MySqlDataReader = .ExecuteReader()
                    While _dataReader.Read
                        ' Twelve commas after Qty put inventoryDate in the LastStockDate slot; a
                        ' NULL there or in the first three columns throws and discards the list.
                        Dim ctrl As New inventory(_dataReader("inventoryID"), _dataReader("costPrice"), _dataReader("Qty"),,,,,,,,,,,,
                                                  _dataReader("inventoryDate"))
                        ctrls.Add(ctrl)
                    End While
                    _dataReader.Close()
                    Return ctrls
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Loads every row from selectinventory with product, code, reorder level, category, store,
    ''' supplier, last stock date, average monthly issue and max stock. Nested objects are rebuilt
    ''' from names, each with 0 as its first argument, apart from the ProductItemID given to
    ''' productItem. Accounts and CPCurrency stay Nothing. The Catch has no Return, so an error
    ''' falls through to the final Return Nothing.
    ''' </summary>
    Public Function selectinventory() As ArrayList
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectinventory"
                    Dim _dataReader As MySqlDataReader = .ExecuteReader()
                    Dim ctrls As New ArrayList()
                    While _dataReader.Read
                        ' ItemCategoryName is read twice, giving the productItem and the inventory
                        ' two separate itemcategory objects. ReorderLevel binds to the Integer
                        ' parameter, so a NULL there or in any converted column throws and empties
                        ' the result.
                        Dim ctrl As New inventory(_dataReader("inventoryID"), _dataReader("costPrice"), _dataReader("Qty"),
                                                  Nothing,
                                                  Nothing, _
                                                  New productItem(_dataReader("ProductItemID"), _dataReader("chargename"),,,,,,,
                                                                  ,,,,, _
                                                                  New itemcategory(0, _dataReader("ItemCategoryName")), _
                                                                  _dataReader("ProductCode"),
                                                                  Nothing),
                                                  _dataReader("ProductCode"), _dataReader("ReorderLevel"), False, _
                                                  New itemcategory(0, _dataReader("ItemCategoryName")),,, _
                                                  New location(0, _dataReader("locationname"), False, False), _
                                                  New supplier(0, _dataReader("Suppliername"),,,,,,,,),
                                                  _dataReader("LastStockDate"), _dataReader("AvgMthlyIssue"), _
                                                  _dataReader("MaxStockQty"))
                        ctrls.Add(ctrl)
                    End While
                    _dataReader.Close()
                    Return ctrls
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lighter listing from selectProductInventory: id, cost, quantity, and a productItem made from
    ''' ProductItemName and rate with 0 as its first argument. Everything else keeps constructor
    ''' defaults. Returns Nothing on failure.
    ''' </summary>
    Public Function selectProductinventory() As ArrayList
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectProductInventory"
                    Dim _dataReader As MySqlDataReader = .ExecuteReader()
                    Dim ctrls As New ArrayList()
                    While _dataReader.Read
                        Dim ctrl As New inventory(_dataReader("inventoryID"), _dataReader("costPrice"), _dataReader("Qty"),
                                                  Nothing, Nothing,
                                                  New productItem(0, _dataReader("ProductItemName"),,,
                                                                  _dataReader("rate")))
                        ctrls.Add(ctrl)
                    End While
                    _dataReader.Close()
                    Return ctrls
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the Num value from selectInventoryToReorder. The loop keeps the last row read, so
    ''' with several rows only the final one counts, and no rows leaves 0. Return Nothing in the
    ''' Catch is the Integer default 0, so an error, a failed connect() and an empty result all read
    ''' as 0.
    ''' </summary>
    Function selectInventoryToReorder() As Integer
        Dim command As New MySqlCommand
        Dim rowCount As Integer = 0
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInventoryToReorder"
                    Dim _dataReader As MySqlDataReader = .ExecuteReader()
                    While _dataReader.Read
                        rowCount = _dataReader("Num")
                    End While
                    _dataReader.Close()
                    Return rowCount
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Updates the row identified by inventoryID, sending cost, quantity, product, both account
    ''' ids, the cost account item id and reorder level. Unlike addinventory it sends neither
    ''' ProductCode nor Category. Returns 1 if nothing throws, 0 on an exception, and the default 0
    ''' when connect() returns False.
    ''' </summary>
    Public Function editinventory() As Integer
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editinventory"
                    .Parameters.AddWithValue("pinventoryID", inventoryID)
                    .Parameters.AddWithValue("pcostPrice", CostPrice)
                    .Parameters.AddWithValue("pQty", Qty)
                    .Parameters.AddWithValue("pProductItemID", ProductItem.ProductItemid)
                    .Parameters.AddWithValue("pSaleAccountid", SaleAccount.accountId)
                    .Parameters.AddWithValue("pCostAccountId", CostAccount.Account.accountId)
                    .Parameters.AddWithValue("pCostAccountItemId", CostAccount.AccountItemId)
                    .Parameters.AddWithValue("pReorderLevel", ReorderLevel)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Same update through editinventoryOldCostPrice, also passing oldcostPrice as the string it
    ''' was given, with no conversion to Decimal here.
    ''' </summary>
    Public Function editinventory(ByVal oldcostPrice As String) As Integer
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editinventoryOldCostPrice"
                    .Parameters.AddWithValue("pinventoryID", inventoryID)
                    .Parameters.AddWithValue("pcostPrice", CostPrice)
                    .Parameters.AddWithValue("pQty", Qty)
                    .Parameters.AddWithValue("pProductItemID", ProductItem.ProductItemid)
                    .Parameters.AddWithValue("pSaleAccountid", SaleAccount.accountId)
                    .Parameters.AddWithValue("pCostAccountId", CostAccount.Account.accountId)
                    .Parameters.AddWithValue("pCostAccountItemId", CostAccount.AccountItemId)
                    .Parameters.AddWithValue("poldcostPrice", oldcostPrice)
                    .Parameters.AddWithValue("pReorderLevel", ReorderLevel)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Needs only inventoryID. Returns the count ExecuteNonQuery reports, 0 after an exception, and
    ''' the default 0 if connect() returns False, so those cases share one value.
    ''' </summary>
    Public Function deleteinventory() As Integer
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteinventory"
                    .Parameters.AddWithValue("pinventoryID", inventoryID)
                    Return .ExecuteNonQuery
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            Return 0
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Sends CostPrice, curRate and CPCurrency's id to editCostPrice. No loader in this class fills
    ''' CPCurrency, so the caller must assign it first; otherwise reading freightcurrencyid throws,
    ''' the error is shown, and 0 is returned.
    ''' </summary>
    Public Function updateCostPrice(ByVal curRate As Decimal) As Integer
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editCostPrice"
                    .Parameters.AddWithValue("pinventoryID", inventoryID)
                    .Parameters.AddWithValue("pCostPrice", CostPrice)
                    .Parameters.AddWithValue("pCurRate", curRate)
                    .Parameters.AddWithValue("pCPCurrencyID", CPCurrency.freightcurrencyid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            Return 0
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Runs calculateInventoryMetrics for period prd. The Finally executes only after the awaited
    ''' call completes, so the connection stays open throughout. False covers both a failed
    ''' connect() and a shown exception.
    ''' </summary>
    Public Async Function calculateInventoryMetrics(ByVal prd As Integer) As Task(Of Boolean)
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "calculateInventoryMetrics"
                    .Parameters.AddWithValue("pPeriod", prd)
                    Await .ExecuteNonQueryAsync()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try

        Return False
    End Function
    ''' <summary>
    ''' Builds objects like selectinventory for the given vOption, but takes the product name from
    ''' ProductItemname and leaves AvgMthlyIssue and MaxStockQty at 0. Only opening the reader is
    ''' awaited; rows are then read with the synchronous Read. The task result is Nothing on
    ''' failure.
    ''' </summary>
    Public Async Function selectInventoryByOption(ByVal vOption As String) As Task(Of ArrayList)

        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInventoryByOption"
                    .Parameters.AddWithValue("pOption", vOption)
                    Dim _dataReader As MySqlDataReader = Await .ExecuteReaderAsync()
                    Dim ctrls As New ArrayList()
                    While _dataReader.Read
                        Dim ctrl As New inventory(_dataReader("inventoryID"), _dataReader("costPrice"), _dataReader("Qty"),
                                                  Nothing,
                                                  Nothing, _
                                                  New productItem(_dataReader("ProductItemID"),
                                                                  _dataReader("ProductItemname"),,,,,,,
                                                                  ,,,,, _
                                                                  New itemcategory(0, _dataReader("ItemCategoryName")), _
                                                                  _dataReader("ProductCode"),
                                                                  Nothing),
                                                  _dataReader("ProductCode"), _dataReader("ReorderLevel"), False, _
                                                  New itemcategory(0, _dataReader("ItemCategoryName")),,, _
                                                  New location(0, _dataReader("locationname"), False, False), _
                                                  New supplier(0, _dataReader("Suppliername"),,,,,,,,),
                                                  _dataReader("LastStockDate"))
                        ctrls.Add(ctrl)
                    End While
                    _dataReader.Close()
                    Return ctrls
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same mapping as selectInventoryByOption, except the product name comes from Chargename and
    ''' the filter is Store.locationid, so Store must be set before calling; a Nothing Store throws
    ''' inside the Try and the result is Nothing.
    ''' </summary>
    Public Async Function selectInventoryByStore() As Task(Of ArrayList)

        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInventoryByStoreID"
                    .Parameters.AddWithValue("pStoreID", Store.locationid)
                    Dim _dataReader As MySqlDataReader = Await .ExecuteReaderAsync()
                    Dim ctrls As New ArrayList()
                    While _dataReader.Read
                        Dim ctrl As New inventory(_dataReader("inventoryID"), _dataReader("costPrice"), _dataReader("Qty"),
                                                  Nothing,
                                                  Nothing, _
                                                  New productItem(_dataReader("ProductItemID"), _dataReader("Chargename"),,,,,,,
                                                                  ,,,,, _
                                                                  New itemcategory(0, _dataReader("ItemCategoryName")), _
                                                                  _dataReader("ProductCode"),
                                                                  Nothing),
                                                  _dataReader("ProductCode"), _dataReader("ReorderLevel"), False, _
                                                  New itemcategory(0, _dataReader("ItemCategoryName")),,, _
                                                  New location(0, _dataReader("locationname"), False, False), _
                                                  New supplier(0, _dataReader("Suppliername"),,,,,,,,),
                                                  _dataReader("LastStockDate"))
                        ctrls.Add(ctrl)
                    End While
                    _dataReader.Close()
                    Return ctrls
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
End Class
