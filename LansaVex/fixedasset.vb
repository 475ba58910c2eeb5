' Keeps one fixed asset in memory and moves it to and from MySQL stored procedures through one
' MySqlCommand, reader and ArrayList held per instance. The write methods read this object's own
' properties. Dept, Branch, AllottedTo, AssetType, Vendor, User, Bank, Currency and the sale,
' cost, expense and accumulated-depreciation items must therefore be set before AddFixedAsset or
' EditFixedAsset runs. The read methods turn each result row into a new fixedasset through the
' positional constructor. Every data method calls connect() first, reports any exception in a
' message box and closes the command's connection in Finally, so a failure reaches the caller only
' as the return type's default value.
Imports MySql.Data.MySqlClient

''' <summary>
''' One fixed asset together with the stored-procedure calls that read and write it. Add, Edit,
''' Delete and Discard act on this instance's own fields. The list methods return new fixedasset
''' objects filled only with the columns each procedure returns.
''' </summary>
Public Class fixedasset
    ''' <summary>
    ''' The key of the row. SelectFixedAssetByID and DeleteFixedAsset send it as pAssetID,
    ''' EditFixedAsset as PassetID and DiscardFixedAsset as pFixedAssetID. AddFixedAsset neither
    ''' sends nor updates it and returns the new id instead, so a caller that keeps using the object
    ''' must copy that value here before editing, deleting or discarding it. If it is never set it
    ''' stays 0, and 0 is what those calls then send.
    ''' </summary>
    Private _assetID As Integer
    ''' <summary>
    ''' _description, _serialNo, _assetCode, _registrationNo and _notes only ever hold upper-case
    ''' text, because every write to them in this class goes through a setter that upper-cases it.
    ''' </summary>
    Private _description As String
    Private _serialNo As String
    ''' <summary>
    ''' Sent by Add and Edit as pdateAcquired. The readers that fill it convert the DateAcquired
    ''' column to Date, so a NULL in that column raises an exception for the whole call.
    ''' </summary>
    Private _dateAcquired As Date
    ''' <summary>
    ''' originalValue, UsefulLife and SalvageValue are inputs that Add and Edit send. This class
    ''' does no depreciation arithmetic itself and only carries the figures the procedures return.
    ''' </summary>
    Private _originalValue As Decimal
    ''' <summary>
    ''' _accumulatedDepreciation, _dateDisposed and _depreciationValue are filled only by the two
    ''' date-range SelectFixedAssets overloads, and neither AddFixedAsset nor EditFixedAsset sends
    ''' them. Changing them on an object therefore has no effect on the stored row.
    ''' </summary>
    Private _accumulatedDepreciation As Decimal
    Private _dateDisposed As Date
    Private _usefulLife As Integer
    Private _salvageValue As Decimal
    Private _depreciationValue As Decimal
    Private _warrantyDate As Date
    ''' <summary>
    ''' _dept, _branch, _allottedTo, _assetType and _vendor are linked objects of which only the id
    ''' is sent: deptid, locationid, employeeid, assettypeid and shippingagentid. The readers build
    ''' them from the row's id and, where the row has one, its name.
    ''' </summary>
    Private _dept As dept
    Private _branch As location
    Private _allottedTo As employee
    Private _assetCode As String
    Private _registrationNo As String
    Private _notes As String
    Private _assetType As assettype
    Private _vendor As shippingagent
    ''' <summary>
    ''' _netBookValue and _accumDepreciationValue come from the netBookValue and
    ''' AccumDepreciationValue columns, and Add and Edit never send them back. Every reader except
    ''' the two date-range overloads leaves the accumulated value at 0.
    ''' </summary>
    Private _netBookValue As Decimal
    Private _accumDepreciationValue As Decimal
    ''' <summary>
    ''' Add and Edit send this value, but only SelectFixedAssetByID and the three-argument
    ''' SelectFixedAssets fill it. An object from any other reader carries 0 and sends 0 if it is
    ''' saved without being changed.
    ''' </summary>
    Private _DepreciationPercent As Decimal
    Private _saleAccount As account
    Private _costAccount As account
    Private _expenseAccount As account
    Private _accumDepaccount As account
    ''' <summary>
    ''' Add and Edit send both the account id and the item id of the cost and
    ''' accumulated-depreciation items. This is why the readers rebuild these two items with the
    ''' item id and name taken from the row.
    ''' </summary>
    Private _costAccountItem As accountItem
    Private _expenseAccountitem As accountItem
    Private _accumDepaccountItem As accountItem
    ''' <summary>
    ''' Set only through the constructor. No reader fills it, and neither Add nor Edit sends it.
    ''' </summary>
    Private _FixedAssetStamp As Date
    ''' <summary>
    ''' Add and Edit read only userid from it. The readers build the User from the row's UserID and
    ''' a fixed set of Boolean flags, none of which come from the database.
    ''' </summary>
    Private _User As User
    ''' <summary>
    ''' Add and Edit read two values from the bank: bankid as pBankID and AccountNo as pChequeNo.
    ''' </summary>
    Private _bank As bank
    Property Bank() As bank
        Get
            Return _bank
        End Get
        Set(ByVal value As bank)
            _bank = value
        End Set
    End Property
    Property AccumDepreciationValue() As Decimal
        Get
            Return _accumDepreciationValue
        End Get
        Set(ByVal value As Decimal)
            _accumDepreciationValue = value
        End Set
    End Property
    Property AllottedTo() As employee
        Get
            Return _allottedTo
        End Get
        Set(ByVal value As employee)
            _allottedTo = value
        End Set
    End Property
    ''' <summary>
    ''' The setter stores the value upper case, as Notes, RegistrationNo, SerialNo and Description
    ''' also do. Passing Nothing to any of these setters throws, so the constructor and the readers
    ''' pass "" for no value.
    ''' </summary>
    Property AssetCode() As String
        Get
            ' Upper-casing again on read returns what the setter stored, so "ab-12" is stored and
            ' read back as "AB-12". The field is never Nothing after construction, because the
            ' constructor always runs this setter, and the setter throws on Nothing before it
            ' stores anything.
            Return _assetCode.ToUpper
        End Get
        Set(ByVal value As String)
            _assetCode = value.ToUpper
        End Set
    End Property
    Property AssetType() As assettype
        Get
            Return _assetType
        End Get
        Set(ByVal value As assettype)
            _assetType = value
        End Set
    End Property
    Property Branch() As location
        Get
            Return _branch
        End Get
        Set(ByVal value As location)
            _branch = value
        End Set
    End Property
    Property DepreciationPercent() As Decimal
        Get
            Return _DepreciationPercent
        End Get
        Set(ByVal value As Decimal)
            _DepreciationPercent = value
        End Set
    End Property
    Property DepreciationValue() As Decimal
        Get
            Return _depreciationValue
        End Get
        Set(ByVal value As Decimal)
            _depreciationValue = value
        End Set
    End Property
    Property Dept() As dept
        Get
            Return _dept
        End Get
        Set(ByVal value As dept)
            _dept = value
        End Set
    End Property
    Property Notes() As String
        Get
            Return _notes.ToUpper
        End Get
        Set(ByVal value As String)
            _notes = value.ToUpper
        End Set
    End Property
    Property RegistrationNo() As String
        Get
            Return _registrationNo.ToUpper
        End Get
        Set(ByVal value As String)
            _registrationNo = value.ToUpper
        End Set
    End Property
    Property SalvageValue() As Decimal
        Get
            Return _salvageValue
        End Get
        Set(ByVal value As Decimal)
            _salvageValue = value
        End Set
    End Property
    Property UsefulLife() As Integer
        Get
            Return _usefulLife
        End Get
        Set(ByVal value As Integer)
            _usefulLife = value
        End Set
    End Property
    Property AccumulatedDepreciation() As Decimal
        Get
            Return _accumulatedDepreciation
        End Get
        Set(ByVal value As Decimal)
            _accumulatedDepreciation = value
        End Set
    End Property
    Property DateDisposed() As Date
        Get
            Return _dateDisposed
        End Get
        Set(ByVal value As Date)
            _dateDisposed = value
        End Set
    End Property
    Property originalValue() As Decimal
        Get
            Return _originalValue
        End Get
        Set(ByVal value As Decimal)
            _originalValue = value
        End Set
    End Property
    Property SerialNo() As String
        Get
            Return _serialNo.ToUpper
        End Get
        Set(ByVal value As String)
            _serialNo = value.ToUpper
        End Set
    End Property
    Property Description() As String
        Get
            Return _description.ToUpper
        End Get
        Set(ByVal value As String)
            _description = value.ToUpper
        End Set
    End Property
    Property Vendor() As shippingagent
        Get
            Return _vendor
        End Get
        Set(ByVal value As shippingagent)
            _vendor = value
        End Set
    End Property
    Property WarrantyDate() As Date
        Get
            Return _warrantyDate
        End Get
        Set(ByVal value As Date)
            _warrantyDate = value
        End Set
    End Property
    Property assetID() As Integer
        Get
            Return _assetID
        End Get
        Set(ByVal value As Integer)
            _assetID = value
        End Set
    End Property
    Property dateAcquired() As Date
        Get
            Return _dateAcquired
        End Get
        Set(ByVal value As Date)
            _dateAcquired = value
        End Set
    End Property
    Property FixedAssetStamp() As Date
        Get
            Return _FixedAssetStamp
        End Get
        Set(ByVal value As Date)
            _FixedAssetStamp = value
        End Set
    End Property
    ''' <summary>
    ''' costAccount is held apart from CostAccountItem.Account, and the constructor never sets it.
    ''' AddFixedAsset, EditFixedAsset and SelectAccFixedAssets read the cost account only through
    ''' CostAccountItem.
    ''' </summary>
    Property costAccount() As account
        Get
            Return _costAccount
        End Get
        Set(ByVal value As account)
            _costAccount = value
        End Set
    End Property
    ''' <summary>
    ''' Add, Edit and SelectAccFixedAssets all read CostAccountItem.Account.accountId, so this
    ''' property needs an item whose Account is set.
    ''' </summary>
    Property CostAccountItem() As accountItem
        Get
            Return _costAccountItem
        End Get
        Set(ByVal value As accountItem)
            _costAccountItem = value
        End Set
    End Property
    Property ExpenseAccountitem() As accountItem
        Get
            Return _expenseAccountitem
        End Get
        Set(ByVal value As accountItem)
            _expenseAccountitem = value
        End Set
    End Property
    Property AccumDepaccount() As account
        Get
            Return _accumDepaccount
        End Get
        Set(ByVal value As account)
            _accumDepaccount = value
        End Set
    End Property
    Property AccumDepaccountItem() As accountItem
        Get
            Return _accumDepaccountItem
        End Get
        Set(ByVal value As accountItem)
            _accumDepaccountItem = value
        End Set
    End Property
    Property User() As User
        Get
            Return _User
        End Get
        Set(ByVal value As User)
            _User = value
        End Set
    End Property
    Property netBookValue() As Decimal
        Get
            Return _netBookValue
        End Get
        Set(ByVal value As Decimal)
            _netBookValue = value
        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional and positional, and the readers below rely on this exact order,
    ''' with the asset type fourth, after the serial number. A Decimal or Integer left as Nothing
    ''' becomes 0, a Date becomes 1 January 0001 and a Boolean becomes False. String arguments
    ''' default to "" because the string setters call ToUpper, which throws on Nothing.
    ''' </summary>
    Sub New(Optional ByVal C_assetID As Integer = Nothing, Optional ByVal C_description As String = "", Optional ByVal C_serialNo As String = "" _
   , Optional ByVal C_assetType As assettype = Nothing, Optional ByVal C_dateAcquired As Date = Nothing, Optional ByVal C_OriginalValue As Decimal = Nothing _
   , Optional ByVal C_accumulatedDepreciation As Decimal = Nothing, Optional ByVal C_dateDisposed As Date = Nothing, Optional ByVal C_usefulLife As Integer = Nothing _
   , Optional ByVal C_salvageValue As Decimal = Nothing, Optional ByVal C_depreciationValue As Decimal = Nothing, Optional ByVal C_warrantyDate As Date = Nothing _
   , Optional ByVal C_dept As dept = Nothing, Optional ByVal C_branch As location = Nothing, Optional ByVal C_allottedTo As employee = Nothing _
   , Optional ByVal C_assetCode As String = "", Optional ByVal C_registrationNo As String = "", Optional ByVal C_Notes As String = "" _
   , Optional ByVal C_vendor As shippingagent = Nothing, Optional ByVal C_netBookValue As Decimal = Nothing, Optional ByVal C_accumDepreciationValue As Decimal = Nothing _
   , Optional ByVal C_DepreciationPercent As Decimal = Nothing, Optional ByVal C_costAccountItem As accountItem = Nothing, Optional ByVal C_SaleAccountItem As accountItem = Nothing _
   , Optional ByVal C_expenseAccount As accountItem = Nothing, Optional ByVal C_User As User = Nothing, Optional ByVal C_accumDepaccountItem As accountItem = Nothing _
   , Optional ByVal C_FixedAssetStamp As Date = Nothing, Optional ByVal C_Bank As bank = Nothing, Optional pCurrency As freightcurrency = Nothing _
   , Optional ByVal C_Discarded As Boolean = Nothing, Optional pPaidFrom As accountItem = Nothing)

        ' Assigning through the properties rather than the fields is what upper-cases the five
        ' strings and makes a Nothing string throw here. The order of the assignments does not
        ' matter, because no setter reads another property. Example: New fixedasset(7, "printer")
        ' gives assetID 7, Description "PRINTER", SerialNo "", every amount 0 and every linked
        ' object Nothing.
        assetID = C_assetID
        Description = C_description
        SerialNo = C_serialNo
        dateAcquired = C_dateAcquired
        originalValue = C_OriginalValue

        AccumulatedDepreciation = C_accumulatedDepreciation
        DateDisposed = C_dateDisposed
        UsefulLife = C_usefulLife
        SalvageValue = C_salvageValue
        DepreciationValue = C_depreciationValue
        WarrantyDate = C_warrantyDate
        Dept = C_dept
        Branch = C_branch
        AllottedTo = C_allottedTo
        AssetCode = C_assetCode
        RegistrationNo = C_registrationNo
        Notes = C_Notes
        AssetType = C_assetType
        Vendor = C_vendor
        netBookValue = C_netBookValue
        AccumDepreciationValue = C_accumDepreciationValue

        ' SaleAccountItem is the auto-property declared below the constructor. The item passed as
        ' C_expenseAccount becomes ExpenseAccountitem.
        Me.SaleAccountItem = C_SaleAccountItem
        Me.CostAccountItem = C_costAccountItem
        Me.ExpenseAccountitem = C_expenseAccount
        Me.AccumDepaccountItem = C_accumDepaccountItem

        ' FixedAssetStamp, User, Bank and Currency are stored as given. A reader that passes
        ' Nothing for them leaves the caller to set them before AddFixedAsset or EditFixedAsset.
        FixedAssetStamp = C_FixedAssetStamp
        User = C_User
        DepreciationPercent = C_DepreciationPercent
        Bank = C_Bank
        Currency = pCurrency
        Discarded = C_Discarded
        PaidFrom = pPaidFrom
    End Sub
    ''' <summary>
    ''' AddFixedAsset and EditFixedAsset read SaleAccountItem.Account.accountId, so this property
    ''' must hold an item with an Account before either call.
    ''' </summary>
    Property SaleAccountItem As accountItem
    ''' <summary>
    ''' Shared by every data method of this instance. Each call sets Connection, CommandType and
    ''' CommandText before it runs.
    ''' </summary>
    Dim _cm As New MySqlCommand
    ''' <summary>
    ''' Holds the reader of the call in progress. A MySQL connection allows only one open reader at
    ''' a time, so each reader method closes it before returning normally, and AddFixedAsset also
    ''' closes it in Finally.
    ''' </summary>
    Dim _Rd As MySqlDataReader
    ''' <summary>
    ''' Each reader that starts with ArrList = New ArrayList hands back a fresh list, so a list
    ''' returned earlier is not changed by a later call on the same instance.
    ''' </summary>
    Dim ArrList As New ArrayList
    ''' <summary>
    ''' Adds this asset through the AddFixedAsset procedure and returns the new id. chrgID is sent
    ''' only on add.
    ''' </summary>
    Function AddFixedAsset(ByVal CrAccID As Integer, ByVal crAccItemID As Integer, ByVal chrgID As Integer) As Integer
        ' Stays 0 unless a row with an AssetID column is read. When connect() returns False or an
        ' exception is caught, the function ends without reaching Return, so the caller gets the
        ' Integer default of 0 in both cases.
        Dim newAssetID As Integer
        Try
            ' Nothing is sent unless connect() returns True. The shared command is then pointed at
            ' _cn.
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddFixedAsset"
                    ' Clearing is needed because _cm is shared by every method of the instance.
                    ' Without it, parameters left over from an earlier call would be sent again
                    ' alongside these.
                    .Parameters.Clear()
                    ' Values are added by name, so each name here must match a parameter of the
                    ' AddFixedAsset procedure. The strings are already upper case from their
                    ' setters.
                    .Parameters.AddWithValue("pserialNo", SerialNo)
                    .Parameters.AddWithValue("Pdescription", Description)
                    .Parameters.AddWithValue("pdateAcquired", dateAcquired)
                    .Parameters.AddWithValue("PoriginalValue", originalValue)
                    .Parameters.AddWithValue("pusefulLife", UsefulLife)
                    .Parameters.AddWithValue("psalvageValue", SalvageValue)
                    ' A warranty date that was never set goes out as 1 January 0001, the Date
                    ' default. The same applies to dateAcquired.
                    .Parameters.AddWithValue("pwarrantyDate", WarrantyDate)
                    ' Objects built by SelectFixedAssetsOnly or SelectAccFixedAssets fail at this
                    ' line, because both of those readers pass Nothing for Dept.
                    .Parameters.AddWithValue("pdeptID", Dept.deptid)
                    .Parameters.AddWithValue("pbranchID", Branch.locationid)
                    .Parameters.AddWithValue("pallottedToID", AllottedTo.employeeid)
                    .Parameters.AddWithValue("passetCode", AssetCode)
                    .Parameters.AddWithValue("pregistrationNo", RegistrationNo)
                    .Parameters.AddWithValue("pnotes", Notes)
                    .Parameters.AddWithValue("passetTypeID", AssetType.assettypeid)
                    .Parameters.AddWithValue("pvendorID", Vendor.shippingagentid)

                    ' Only the account id of the sale item is sent, and the same holds for the
                    ' expense item below. The list readers rebuild both items with Nothing in
                    ' place of the item id and keep only the account.
                    .Parameters.AddWithValue("pSaleAccountID", Me.SaleAccountItem.Account.accountId)

                    ' The cost item supplies both ids. SelectAccFixedAssets sends the same pair to
                    ' find the assets on that item.
                    .Parameters.AddWithValue("pcostAccountID", CostAccountItem.Account.accountId)
                    .Parameters.AddWithValue("pcostAccountItemID", CostAccountItem.AccountItemId)
                    .Parameters.AddWithValue("pexpenseAccountID", ExpenseAccountitem.Account.accountId)

                    .Parameters.AddWithValue("paccumDepaccountID", AccumDepaccountItem.Account.accountId)

                    .Parameters.AddWithValue("paccumDepaccountItemID", AccumDepaccountItem.AccountItemId)
                    .Parameters.AddWithValue("pUserID", Me.User.userid)
                    .Parameters.AddWithValue("pCrAccountID", CrAccID)
                    .Parameters.AddWithValue("pCrAccountItemID", crAccItemID)
                    .Parameters.AddWithValue("pDepreciationPercent", DepreciationPercent)

                    ' Bank is Nothing on every object the readers in this class build, so it has
                    ' to be set before this call. A Nothing Bank, Currency, User, Vendor or linked
                    ' item raises an exception here, and the Catch reports it in a message box.
                    .Parameters.AddWithValue("pBankID", Bank.bankid)
                    ' The cheque number parameter takes the bank's AccountNo. This class has no
                    ' separate cheque field.
                    .Parameters.AddWithValue("pChequeNo", Bank.AccountNo)
                    ' chrgID goes straight through to pChargeID, and the class keeps no copy of
                    ' it.
                    .Parameters.AddWithValue("pChargeID", chrgID)
                    ' Currency supplies both the id and the exchange rate. A currency built by
                    ' SelectDiscardedFixedAssets, SearchFixedAssets or SelectFixedAssetByID
                    ' carries a rate of 0 and sends 0 here unless it is replaced.
                    .Parameters.AddWithValue("pCurrencyID", Me.Currency.freightcurrencyid)
                    .Parameters.AddWithValue("pExchangeRate", Me.Currency.exchangerate)

                    ' The procedure returns the new id in an AssetID column. If several rows come
                    ' back, the last one wins; if none come back, newAssetID stays 0.
                    _Rd = .ExecuteReader
                    While _Rd.Read
                        ' Example: if the procedure returns one row with AssetID 42, the loop sets
                        ' newAssetID to 42 and the function returns 42.
                        newAssetID = _Rd("AssetID")
                    End While
                    Return newAssetID
                End With
            End If
        Catch ex As Exception
            ' The message box is the only report of the failure. The caller sees just 0.
            MsgBox(ex.Message)
        Finally
            ' Closing the reader before the connection frees the connection for the next command.
            ' _Rd is Nothing only if no call on this instance has opened a reader yet.
            If _Rd IsNot Nothing Then _Rd.Close()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Lists the rows the SelectFixedAssets procedure returns, with names filled in for the type,
    ''' department, branch, employee, vendor and each account. When connect() returns False or an
    ''' exception occurs, it returns Nothing rather than an empty list, so callers must test for
    ''' Nothing before iterating.
    ''' </summary>
    Function SelectFixedAssets() As ArrayList
        Try
            If connect() Then
                ArrList = New ArrayList
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectFixedAssets"
                    _Rd = .ExecuteReader
                End With
                ' Each column is converted to the type of its constructor slot as it is passed. A
                ' NULL column arrives as DBNull, which converts to neither Date, Decimal nor
                ' String, so a single such row sends the whole call into the Catch and no partial
                ' list is returned.
                While _Rd.Read
                    ' Columns map by position onto the constructor. Accumulated depreciation, date
                    ' disposed, depreciation value and warranty date stay unset, and
                    ' FixedAssetStamp and Bank are Nothing. This is the only reader that fills the
                    ' exchange rate and PaidFrom, which it builds from the CrAccount columns.
                    Dim fa As New fixedasset(_Rd("assetID"), _Rd("Description"), _Rd("SerialNo") _
                    , New assettype(_Rd("assetTypeID"), _Rd("assetTypeName"), Nothing) _
                    , _Rd("DateAcquired"), _Rd("OriginalValue"), Nothing, Nothing, _Rd("UsefulLife"), _Rd("SalvageValue"), Nothing, Nothing _
                    , New dept(_Rd("deptID"), _Rd("departmentName"), Nothing) _
                    , New location(_Rd("LocationID"), _Rd("LocationName"), Nothing, Nothing) _
                    , New employee(_Rd("AllottedToID"), _Rd("AllotedToName"), "", "", "", "", "", Nothing, Nothing, "", _Rd("AllotedToLastName"), _Rd("AllotedToMiddleName")) _
                    , _Rd("AssetCode"), _Rd("RegistrationNo"), _Rd("Notes") _
                    , New shippingagent(_Rd("VendorID"), _Rd("VendorName"), "", "", "", "", "", "", ""), _Rd("netBookValue"), 0.0 _
                    , 0, New accountItem(_Rd("CostAccountItemID"), _Rd("CostAccountItemName"), "", 0, New account(_Rd("CostAccountID"), _Rd("CostAccountName"), _Rd("CostAccountType"), 0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "")) _
                    , New accountItem(Nothing, "", "", 0, New account(_Rd("SaleAccountID"), _Rd("SaleAccountName"), _Rd("SaleAccountType"), 0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "")) _
                    , New accountItem(Nothing, "", "", 0, New account(_Rd("ExpenseAccountID"), _Rd("ExpenseAccountName"), _Rd("ExpenseAccountType"), 0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "")) _
                    , New User(_Rd("UserID"), "", "", "", "", Nothing, "", True _
                    , True, True, True, True, True, False, False, False, False, False, False _
                    , False, False, False, False, False, False, False, False, False, False _
                    , False, False, True, True, False, True, True, False, False _
                    , False, False, False, False, False, False, False, False, False, False) _
                    , New accountItem(_Rd("DeprAccountItemID"), _Rd("DeprAccountItemName"), "", 0, New account(_Rd("DeprAccountID"), _Rd("DeprAccountName"), _Rd("DeprAccountType"), 0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "")) _
                    , Nothing, Nothing _
                    , New freightcurrency(_Rd("CurrencyId"), "", _Rd("exchangerate"), _Rd("currencysymbol"), Nothing, Nothing, "", "") _
                    , _Rd("Discarded") _
                    , New accountItem(_Rd("CrAccountItemID"), _Rd("CrAccountItemName"), "", 0, New account(_Rd("CrAccountID"), _Rd("CrAccountName"), _Rd("CrAccountType"), 0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "")))
                    ArrList.Add(fa)
                End While
                ' The reader is closed here, before Return, because the Finally below closes only
                ' the connection.
                _Rd.Close()
                Return (ArrList)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Builds the same row shape as SelectFixedAssets from the SelectDiscardedFixedAssets
    ''' procedure. Which rows it returns is decided by the procedure, and each object's Discarded
    ''' value comes from its own row.
    ''' </summary>
    Function SelectDiscardedFixedAssets() As ArrayList
        Try
            If connect() Then
                ArrList = New ArrayList
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectDiscardedFixedAssets"
                    _Rd = .ExecuteReader
                End With
                While _Rd.Read
                    ' Same mapping as SelectFixedAssets(), except that the exchange rate is 0 and
                    ' PaidFrom is Nothing.
                    Dim fa As New fixedasset(_Rd("assetID"), _Rd("Description"), _Rd("SerialNo") _
                    , New assettype(_Rd("assetTypeID"), _Rd("assetTypeName"), Nothing) _
                    , _Rd("DateAcquired"), _Rd("OriginalValue"), Nothing, Nothing, _Rd("UsefulLife"), _Rd("SalvageValue"), Nothing, Nothing _
                    , New dept(_Rd("deptID"), _Rd("departmentName"), Nothing) _
                    , New location(_Rd("LocationID"), _Rd("LocationName"), Nothing, Nothing) _
                    , New employee(_Rd("AllottedToID"), _Rd("AllotedToName"), "", "", "", "", "", Nothing, Nothing, "", _Rd("AllotedToLastName"), _Rd("AllotedToMiddleName")) _
                    , _Rd("AssetCode"), _Rd("RegistrationNo"), _Rd("Notes") _
                    , New shippingagent(_Rd("VendorID"), _Rd("VendorName"), "", "", "", "", "", "", ""), _Rd("netBookValue"), 0.0 _
                    , 0, New accountItem(_Rd("CostAccountItemID"), _Rd("CostAccountItemName"), "", 0, New account(_Rd("CostAccountID"), _Rd("CostAccountName"), _Rd("CostAccountType"), 0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "")) _
                    , New accountItem(Nothing, "", "", 0, New account(_Rd("SaleAccountID"), _Rd("SaleAccountName"), _Rd("SaleAccountType"), 0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "")) _
                    , New accountItem(Nothing, "", "", 0, New account(_Rd("ExpenseAccountID"), _Rd("ExpenseAccountName"), _Rd("ExpenseAccountType"), 0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "")) _
                    , New User(_Rd("UserID"), "", "", "", "", Nothing, "", True _
                    , True, True, True, True, True, False, False, False, False, False, False _
                    , False, False, False, False, False, False, False, False, False, False _
                    , False, False, True, True, False, True, True, False, False _
                    , False, False, False, False, False, False, False, False, False, False) _
                    , New accountItem(_Rd("DeprAccountItemID"), _Rd("DeprAccountItemName"), "", 0, New account(_Rd("DeprAccountID"), _Rd("DeprAccountName"), _Rd("DeprAccountType"), 0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "")) _
                    , Nothing, Nothing,
                    New freightcurrency(_Rd("CurrencyId"), "", 0, _Rd("currencysymbol"), Nothing, Nothing, "", ""),
                    _Rd("Discarded"), Nothing)
                    ArrList.Add(fa)
                End While
                _Rd.Close()
                Return (ArrList)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Finds assets through SelectFixedAssetByCode. The code is passed exactly as given, while
    ''' every code this class saves is upper case.
    ''' </summary>
    Function SearchFixedAssets(ByVal assetCode As String) As ArrayList
        Try
            If connect() Then
                ArrList = New ArrayList
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectFixedAssetByCode"
                    .Parameters.Clear()
                    ' The code is sent as given, so "ab-12" goes out as "ab-12". Whether it
                    ' matches a stored "AB-12" depends on the procedure.
                    .Parameters.AddWithValue("pAssetCode", assetCode)
                    _Rd = .ExecuteReader
                End With
                ' No match gives an empty list, not Nothing. Nothing comes back only after an
                ' exception or when connect() returns False.
                While _Rd.Read
                    ' Same mapping as SelectFixedAssets(), except that the exchange rate is 0 and
                    ' PaidFrom is Nothing.
                    Dim fa As New fixedasset(_Rd("assetID"), _Rd("Description"), _Rd("SerialNo") _
                    , New assettype(_Rd("assetTypeID"), _Rd("assetTypeName"), Nothing) _
                    , _Rd("DateAcquired"), _Rd("OriginalValue"), Nothing, Nothing, _Rd("UsefulLife"), _Rd("SalvageValue"), Nothing, Nothing _
                    , New dept(_Rd("deptID"), _Rd("departmentName"), Nothing) _
                    , New location(_Rd("LocationID"), _Rd("LocationName"), Nothing, Nothing) _
                    , New employee(_Rd("AllottedToID"), _Rd("AllotedToName"), "", "", "", "", "", Nothing, Nothing, "", _Rd("AllotedToLastName"), _Rd("AllotedToMiddleName")) _
                    , _Rd("AssetCode"), _Rd("RegistrationNo"), _Rd("Notes") _
                    , New shippingagent(_Rd("VendorID"), _Rd("VendorName"), "", "", "", "", "", "", ""), _Rd("netBookValue"), 0.0 _
                    , 0, New accountItem(_Rd("CostAccountItemID"), _Rd("CostAccountItemName"), "", 0, New account(_Rd("CostAccountID"), _Rd("CostAccountName"), _Rd("CostAccountType"), 0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "")) _
                    , New accountItem(Nothing, "", "", 0, New account(_Rd("SaleAccountID"), _Rd("SaleAccountName"), _Rd("SaleAccountType"), 0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "")) _
                    , New accountItem(Nothing, "", "", 0, New account(_Rd("ExpenseAccountID"), _Rd("ExpenseAccountName"), _Rd("ExpenseAccountType"), 0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "")) _
                    , New User(_Rd("UserID"), "", "", "", "", Nothing, "", True _
                    , True, True, True, True, True, False, False, False, False, False, False _
                    , False, False, False, False, False, False, False, False, False, False _
                    , False, False, True, True, False, True, True, False, False _
                    , False, False, False, False, False, False, False, False, False, False) _
                    , New accountItem(_Rd("DeprAccountItemID"), _Rd("DeprAccountItemName"), "", 0, New account(_Rd("DeprAccountID"), _Rd("DeprAccountName"), _Rd("DeprAccountType"), 0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "")) _
                    , Nothing, Nothing,
                    New freightcurrency(_Rd("CurrencyId"), "", 0, _Rd("currencysymbol"), Nothing, Nothing, "", "") _
                    , _Rd("Discarded"), Nothing)
                    ArrList.Add(fa)
                End While
                _Rd.Close()
                Return (ArrList)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Lists assets with just the fields the SelectFixedAssetsOnly procedure supplies. Dept, the
    ''' account items, User, Bank and Currency stay Nothing on these objects, so AddFixedAsset and
    ''' EditFixedAsset throw on them until those are set.
    ''' </summary>
    Function SelectFixedAssetsOnly() As ArrayList
        Try
            If connect() Then
                ArrList = New ArrayList
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectFixedAssetsOnly"
                    _Rd = .ExecuteReader
                End With
                While _Rd.Read
                    ' Only the id, description, serial number, branch name, code and registration
                    ' number are filled, and the branch carries no id. Notes gets "" because its
                    ' setter calls ToUpper.
                    Dim fa As New fixedasset(_Rd("assetID"), _Rd("Description") _
                    , _Rd("SerialNo"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing _
                    , New location(Nothing, _Rd("LocationName"), Nothing, Nothing), Nothing, _Rd("AssetCode"), _Rd("RegistrationNo") _
                    , "", Nothing, Nothing, Nothing, Nothing, Nothing)

                    ArrList.Add(fa)
                End While
                _Rd.Close()
                Return (ArrList)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Loads the asset whose id is in this instance's assetID and returns it as a new object. It
    ''' returns Nothing when no row comes back, and the last row when several do.
    ''' </summary>
    Function SelectFixedAssetByID() As fixedasset
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectFixedAssetByID"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pAssetID", assetID)
                    _Rd = .ExecuteReader
                End With
                Dim fa As fixedasset = Nothing
                While _Rd.Read
                        ' Unlike the list readers, this one fills DepreciationPercent and the
                        ' account it was paid from (the form shows it). It leaves the exchange
                        ' rate at 0 and sets Discarded to False whatever is stored.
                        fa = New fixedasset(_Rd("assetID"), _Rd("Description"), _Rd("SerialNo") _
                        , New assettype(_Rd("assetTypeID"), _Rd("assetTypeName"), Nothing) _
                        , _Rd("DateAcquired"), _Rd("OriginalValue"), Nothing, Nothing, _Rd("UsefulLife"), _Rd("SalvageValue"), Nothing, Nothing _
                        , New dept(_Rd("deptID"), _Rd("departmentName"), Nothing) _
                        , New location(_Rd("LocationID"), _Rd("LocationName"), Nothing, Nothing) _
                        , New employee(_Rd("AllottedToID"), _Rd("AllotedToName"), "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "") _
                        , _Rd("AssetCode"), _Rd("RegistrationNo"), _Rd("Notes") _
                        , New shippingagent(_Rd("VendorID"), _Rd("VendorName"), "", "", "", "", "", "", ""), _Rd("netBookValue"), Nothing, _Rd("DepreciationPercent") _
                        , New accountItem(_Rd("CostAccountItemID"), _Rd("CostAccountItemName"), "", 0, New account(_Rd("CostAccountID"), _Rd("CostAccountName"), _Rd("CostAccountType"), 0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "")) _
                        , New accountItem(Nothing, "", "", 0, New account(_Rd("SaleAccountID"), _Rd("SaleAccountName"), _Rd("SaleAccountType"), 0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "")) _
                        , New accountItem(Nothing, "", "", 0, New account(_Rd("ExpenseAccountID"), _Rd("ExpenseAccountName"), _Rd("ExpenseAccountType"), 0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "")) _
                        , New User(_Rd("UserID"), "", "", "", "", Nothing, "", True _
                        , True, True, True, True, True, False, False, False, False, False, False _
                        , False, False, False, False, False, False, False, False, False, False _
                        , False, False, True, True, False, True, True, False, False _
                        , False, False, False, False, False, False, False, False, False, False) _
                        , New accountItem(_Rd("DeprAccountItemID"), _Rd("DeprAccountItemName"), "", 0, New account(_Rd("DeprAccountID"), _Rd("DeprAccountName"), _Rd("DeprAccountType"), 0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "")) _
                        , Nothing, Nothing,
                        New freightcurrency(_Rd("CurrencyId"), "", 0, _Rd("currencysymbol"), Nothing, Nothing, "", "") _
                        , False, New accountItem(_Rd("CrAccountItemID"), _Rd("CrAccountItemName"), "", 0, New account(_Rd("CrAccountID"), _Rd("CrAccountName"), _Rd("CrAccountType"), 0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "")))
                End While
                _Rd.Close()
                Return (fa)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Lists the assets tied to this instance's CostAccountItem, which must be set with its Account
    ''' first. Only the id and description are filled. The string arguments are "" so that the
    ''' upper-casing setters never receive Nothing.
    ''' </summary>
    Function SelectAccFixedAssets() As ArrayList
        Try
            If connect() Then
                ArrList = New ArrayList
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectAccFixedAssets"
                    .Parameters.Clear()
                    ' Both values come from the cost item: its Account.accountId and its own
                    ' AccountItemId. The objects this reader returns have CostAccountItem set to
                    ' Nothing, so calling this method on one of them throws into the Catch.
                    .Parameters.AddWithValue("pAccID", Me.CostAccountItem.Account.accountId)
                    .Parameters.AddWithValue("pAccItemID", Me.CostAccountItem.AccountItemId)
                    _Rd = .ExecuteReader
                End With
                While _Rd.Read
                    ' Mapping: the twelve Nothings after the empty serial number run from the
                    ' asset type through the employee. The three "" are the code, registration
                    ' number and notes, and the eleven Nothings after them run from the vendor
                    ' through Bank.
                    Dim fa As New fixedasset(_Rd("assetID"), _Rd("Description") _
                                             , "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing _
                                             , "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)

                    ArrList.Add(fa)
                End While
                _Rd.Close()
                Return (ArrList)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Overload that runs SelectCurrentFixedAsset over pdate1 and pdate2. Rows carry the
    ''' depreciation, disposal and warranty figures. Type, department, branch, employee and vendor
    ''' hold only their ids, and the account items, user and currency are Nothing.
    ''' </summary>
    Function SelectFixedAssets(ByVal pdate1 As Date, ByVal pdate2 As Date) As ArrayList
        Try
            If connect() Then
                ArrList = New ArrayList
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectCurrentFixedAsset"
                    .Parameters.Clear()
                    ' pdate1 and pdate2 are sent exactly as given. Which of the asset's dates they
                    ' bound is decided by the procedure.
                    .Parameters.AddWithValue("pdate1", pdate1)
                    .Parameters.AddWithValue("pdate2", pdate2)
                    _Rd = .ExecuteReader
                End With
                While _Rd.Read
                    ' Here the employee id comes from the AllottedTo column rather than
                    ' AllottedToID, and DepreciationPercent is left at 0.
                    Dim fa As New fixedasset(_Rd("assetID"), _Rd("Description"), _Rd("SerialNo") _
                    , New assettype(_Rd("assetTypeID"), "", Nothing), _Rd("DateAcquired"), _Rd("OriginalValue"), _Rd("AccumulatedDepreciation"), _Rd("dateDisposed") _
                    , _Rd("UsefulLife"), _Rd("SalvageValue"), _Rd("DepreciationValue"), _Rd("WarrantyDate") _
                    , New dept(_Rd("deptID"), "", Nothing) _
                    , New location(_Rd("LocationID"), "", Nothing, Nothing) _
                    , New employee(_Rd("AllottedTo"), "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "") _
                    , _Rd("AssetCode"), _Rd("RegistrationNo"), _Rd("Notes") _
                    , New shippingagent(_Rd("VendorID"), "", "", "", "", "", "", "", ""), _Rd("netBookValue"), _Rd("AccumDepreciationValue"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
                    ArrList.Add(fa)
                End While
                _Rd.Close()
                Return (ArrList)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Same row shape as the overload above, plus DepreciationPercent. It runs SelectFixedAsset
    ''' with empid as PemployeeID and d1, d2 as PdateAcquired1 and PdateAcquired2.
    ''' </summary>
    Function SelectFixedAssets(ByVal d1 As Date, ByVal d2 As Date, ByVal empid As Integer) As ArrayList
        Try
            If connect() Then
                ArrList = New ArrayList
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectFixedAsset"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("PemployeeID", empid)
                    .Parameters.AddWithValue("PdateAcquired1", d1)
                    .Parameters.AddWithValue("PdateAcquired2", d2)
                    _Rd = .ExecuteReader
                End With
                While _Rd.Read
                    ' Objects from this reader still lack the account items, User, Bank and
                    ' Currency, so AddFixedAsset or EditFixedAsset throws on them until those are
                    ' set.
                    Dim fa As New fixedasset(_Rd("assetID"), _Rd("Description"), _Rd("SerialNo") _
                    , New assettype(_Rd("assetTypeID"), "", Nothing), _Rd("DateAcquired"), _Rd("OriginalValue"), _Rd("AccumulatedDepreciation"), _Rd("dateDisposed") _
                    , _Rd("UsefulLife"), _Rd("SalvageValue"), _Rd("DepreciationValue"), _Rd("WarrantyDate") _
                    , New dept(_Rd("deptID"), "", Nothing) _
                    , New location(_Rd("LocationID"), "", Nothing, Nothing) _
                    , New employee(_Rd("AllottedTo"), "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "") _
                    , _Rd("AssetCode"), _Rd("RegistrationNo"), _Rd("Notes") _
                    , New shippingagent(_Rd("VendorID"), "", "", "", "", "", "", "", ""), _Rd("netBookValue"), _Rd("AccumDepreciationValue"), _Rd("DepreciationPercent"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
                    ArrList.Add(fa)
                End While
                _Rd.Close()
                Return (ArrList)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Deletes the row for this instance's assetID. True means only that the procedure ran without
    ''' an exception, not that a row was removed. After an exception the message box is shown and
    ''' the result is False.
    ''' </summary>
    Function DeleteFixedAsset() As Boolean
        Dim count As Integer = 0
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "DeleteFixedAsset"
                    .Parameters.Clear()
                    ' If assetID was never set, 0 is sent, and the call still returns True,
                    ' because success is judged only by the absence of an exception.
                    .Parameters.AddWithValue("pAssetID", assetID)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function

    Function SearchFixedAsset() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectFixedAsset"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("PemployeeID", assetID)
                End With
                With _Rd
                    While .Read
                        Dim fa As New fixedasset(Nothing, "", "", Nothing, Nothing _
                                                 , Nothing, Nothing, Nothing, Nothing _
                                                 , Nothing, Nothing, Nothing, Nothing _
                                                 , Nothing, Nothing, "", "", "" _
                                                 , Nothing, Nothing, Nothing, Nothing _
                                                 , Nothing, Nothing, Nothing, Nothing _
                                                 , Nothing, Nothing, Nothing)
                        ArrList.Add(fa)
                        Return (ArrList)
                    End While
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Saves every field back through EditFixedAsset, with the same preconditions on Bank,
    ''' Currency, User and the linked items as AddFixedAsset. Unlike AddFixedAsset it sends
    ''' Discarded and no charge id, and the department goes as pdepartmentID rather than pdeptID.
    ''' Each name must match the procedure's own parameter. True means only that no exception was
    ''' raised.
    ''' </summary>
    Function EditFixedAsset(ByVal CrAccID As Integer, ByVal crAccItemID As Integer) As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "EditFixedAsset"
                    .Parameters.Clear()
                    ' assetID selects the row to overwrite, so it must hold a stored id, such as
                    ' the value AddFixedAsset returned or one a reader filled.
                    .Parameters.AddWithValue("PassetID", assetID)
                    .Parameters.AddWithValue("pserialNo", SerialNo)
                    .Parameters.AddWithValue("Pdescription", Description)
                    .Parameters.AddWithValue("pdateAcquired", dateAcquired)
                    .Parameters.AddWithValue("PoriginalValue", originalValue)
                    .Parameters.AddWithValue("pusefulLife", UsefulLife)
                    .Parameters.AddWithValue("psalvageValue", SalvageValue)
                    .Parameters.AddWithValue("pwarrantyDate", WarrantyDate)
                    .Parameters.AddWithValue("pdepartmentID", Dept.deptid)
                    .Parameters.AddWithValue("pbranchID", Branch.locationid)
                    .Parameters.AddWithValue("pallottedToID", AllottedTo.employeeid)
                    .Parameters.AddWithValue("passetCode", AssetCode)
                    .Parameters.AddWithValue("pregistrationNo", RegistrationNo)
                    .Parameters.AddWithValue("pnotes", Notes)
                    .Parameters.AddWithValue("passetTypeID", AssetType.assettypeid)
                    .Parameters.AddWithValue("pvendorID", Vendor.shippingagentid)

                    ' Every value is rewritten from this object. Fields a reader left empty, such
                    ' as Notes as "" or DepreciationPercent as 0, are sent exactly as they stand.
                    .Parameters.AddWithValue("pSaleAccountID", Me.SaleAccountItem.Account.accountId)

                    .Parameters.AddWithValue("pcostAccountID", CostAccountItem.Account.accountId)
                    .Parameters.AddWithValue("pcostAccountItemID", CostAccountItem.AccountItemId)
                    .Parameters.AddWithValue("pexpenseAccountID", ExpenseAccountitem.Account.accountId)

                    .Parameters.AddWithValue("paccumDepaccountID", AccumDepaccountItem.Account.accountId)

                    .Parameters.AddWithValue("paccumDepaccountItemID", AccumDepaccountItem.AccountItemId)
                    .Parameters.AddWithValue("pUserID", Me.User.userid)
                    .Parameters.AddWithValue("pCrAccountID", CrAccID)
                    .Parameters.AddWithValue("pCrAccountItemID", crAccItemID)
                    .Parameters.AddWithValue("pDepreciationPercent", DepreciationPercent)

                    .Parameters.AddWithValue("pBankID", Bank.bankid)
                    .Parameters.AddWithValue("pChequeNo", Bank.AccountNo)
                    .Parameters.AddWithValue("pCurrencyId", Me.Currency.freightcurrencyid)
                    .Parameters.AddWithValue("pExchangeRate", Me.Currency.exchangerate)
                    ' After SelectFixedAssetByID, Discarded is False whatever is stored, so it
                    ' must be set before saving if the stored value is to be kept.
                    .Parameters.AddWithValue("pDiscarded", Me.Discarded)

                    Dim RtnValue As Integer = .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Discards the asset with this instance's assetID. As with delete, True means only that no
    ''' exception was raised.
    ''' </summary>
    Function DiscardFixedAsset() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "DiscardFixedAsset"
                    .Parameters.Clear()
                    ' Only the id is sent. This object's Discarded property is not changed, so it
                    ' keeps its loaded value until a reader builds a fresh object.
                    .Parameters.AddWithValue("pFixedAssetID", Me.assetID)
                    Dim RtnValue As Integer = .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Supplies the currency id and exchange rate for Add and Edit, and must be set before either
    ''' is called.
    ''' </summary>
    Property Currency As freightcurrency

    ''' <summary>
    ''' Filled only by SelectFixedAssets(). Add and Edit take the credit account ids as arguments
    ''' instead of reading this property.
    ''' </summary>
    Property PaidFrom As accountItem

    ''' <summary>
    ''' Read from the Discarded column by the list and search readers. Only EditFixedAsset sends it
    ''' back.
    ''' </summary>
    Property Discarded As Boolean

End Class
