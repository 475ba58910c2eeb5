' Holds one package record, derives elapsed-day counts from its norrarix's tracking and billing
' dates, and moves package data to and from MySQL. The save methods pass properties to stored
' procedures. addpackage and selectdeliverynotebypkgid turn result rows back into new package
' objects. Every database method runs only when connect() returns True, uses the shared _cn
' connection, and closes that connection in Finally, so each call reconnects. On any exception it
' shows a message box and returns a failure value instead of throwing: Nothing, 0 or False. The
' caller must set the properties a method reads before calling it.
Imports MySql.Data.MySqlClient
Imports System.Globalization

<Serializable()>
Partial Public Class package
    Private _packageid As Integer
    ''' <summary>
    ''' Every day-count and period property below reads its dates through this object. None of them
    ''' use this package's own _idf, _fcvr, _rel or the other tracking fields.
    ''' </summary>
    Private _norrarix As norrarix
    Private _client As client
    Private _description As String
    Private _packagetype As String
    Private _placeofdelivery As String
    Private _placeofreceipt As String
    Private _packagestatus As String
    ''' <summary>
    ''' Held as Decimal even though the weight property is typed String. The constructor and
    ''' addpackage use this field directly, so neither goes through the culture-dependent text parse
    ''' in the setter.
    ''' </summary>
    Private _weight As Decimal
    Private _NoOfPkgs As Integer
    Private _deliverycomment As String
    Private _deliverydate As DateTime
    ''' <summary>
    ''' These five tracking objects are filled only through the constructor or their properties.
    ''' None of the database methods here send them or read them back.
    ''' </summary>
    Private _idf As trackingidf
    Private _fcvr As trackingfcvr
    Private _boe As trackingboe
    Private _com As trackingcompliance
    Private _rel As trackingrelease
    Private _itemcategory As String
    Private _NoOfItemsInPkg As Integer
    Private _SerialNumber As String
    ''' <summary>
    ''' Holds the shelf object exposed through the Shelf property; addpackage sends its
    ''' WarehouseshelfID.
    ''' </summary>
    Private _LotNo As warehouseshelf
    ''' <summary>
    ''' Barcode returns and stores this array reference as is, so a caller that changes the array
    ''' after setting it also changes what AddBarcode sends.
    ''' </summary>
    Private _barcode() As Byte
    Private _supplier As shippingagent
    Private _warehouse As warehouse
    Private _dateReceived As Date
    Private _NoOfPackagesLeft As Integer
    Private _NoOfPackagesTaken As Integer
    Private _NoOfLocations As Integer
    Private _noOfItemsCollected As Integer
    Private _user As User
    Private _packagevalue As Decimal
    Private _TonnageDeclared As Decimal
    Private _TonnageDischarged As Decimal
    ''' <summary>
    ''' The three difference fields are plain stored values. Nothing here derives them from declared
    ''' and discharged, so UpdatePortCallPackage sends whatever the caller last set.
    ''' </summary>
    Private _TonnageDifference As Decimal
    Private _QuantityDeclared As Integer
    Private _QuantityDischarged As Integer
    Private _QuantityDifference As Integer
    Private _Portcall As portcall
    Private _PackageRemarks As String
    Private _shortages As Integer
    Property packageid() As Integer
        Get
            Return _packageid
        End Get
        Set(ByVal Value As Integer)
            _packageid = Value
        End Set
    End Property

    Property NoOfPackagesTaken() As Integer
        Get
            Return _NoOfPackagesTaken
        End Get
        Set(ByVal Value As Integer)
            _NoOfPackagesTaken = Value
        End Set
    End Property


    Property NoOfLocations() As Integer
        Get
            Return _NoOfLocations
        End Get
        Set(ByVal Value As Integer)
            _NoOfLocations = Value
        End Set
    End Property

    Property NoOfPackagesLeft() As Integer
        Get
            Return _NoOfPackagesLeft
        End Get
        Set(ByVal Value As Integer)
            _NoOfPackagesLeft = Value
        End Set
    End Property


    Property MyUser() As User
        Get
            Return _user
        End Get
        Set(ByVal Value As User)
            _user = Value
        End Set
    End Property

    Property DateReceived() As Date
        Get
            Return _dateReceived
        End Get
        Set(ByVal Value As Date)
            _dateReceived = Value
        End Set
    End Property

    Property MyWarehouse() As warehouse
        Get
            Return _warehouse
        End Get
        Set(ByVal Value As warehouse)
            _warehouse = Value
        End Set
    End Property

    ''' <summary>
    ''' Uppercased on both set and get, so the stored value and the value read back agree even if
    ''' the field was filled elsewhere. Setting or holding Nothing throws, because ToUpper runs on
    ''' the value.
    ''' </summary>
    Property SerialNumber() As String
        Get
            Return _SerialNumber.ToUpper
        End Get
        Set(ByVal Value As String)
            _SerialNumber = Value.ToUpper
        End Set
    End Property

    Property NoOfItemsCollected() As Integer
        Get
            Return _noOfItemsCollected
        End Get
        Set(ByVal Value As Integer)
            _noOfItemsCollected = Value
        End Set
    End Property

    Property supplier() As shippingagent
        Get
            Return _supplier
        End Get
        Set(ByVal Value As shippingagent)
            _supplier = Value
        End Set
    End Property

    Property Barcode() As Byte()
        Get
            Return _barcode
        End Get
        Set(ByVal Value As Byte())
            _barcode = Value
        End Set
    End Property

    Property Shelf() As warehouseshelf
        Get
            Return _LotNo
        End Get
        Set(ByVal Value As warehouseshelf)
            _LotNo = Value
        End Set
    End Property

    Property NoOfItemsInPkg() As Integer
        Get
            Return _NoOfItemsInPkg
        End Get
        Set(ByVal Value As Integer)
            _NoOfItemsInPkg = Value
        End Set
    End Property

    Property client() As client
        Get
            Return _client
        End Get
        Set(ByVal Value As client)
            _client = Value
        End Set
    End Property
    Property norrarix() As norrarix
        Get
            Return _norrarix
        End Get
        Set(ByVal Value As norrarix)
            _norrarix = Value
        End Set
    End Property
    ''' <summary>
    ''' Uppercased on set and get, like SerialNumber, so "carton of tyres" is stored and read as
    ''' "CARTON OF TYRES". A Nothing value throws.
    ''' </summary>
    Property description() As String
        Get
            Return (_description.ToUpper)
        End Get
        Set(ByVal Value As String)
            _description = Value.ToUpper
        End Set
    End Property
    Property packagetype() As String
        Get
            Return _packagetype
        End Get
        Set(ByVal Value As String)
            _packagetype = Value
        End Set
    End Property

    Property placeofdelivery() As String
        Get
            Return _placeofdelivery
        End Get
        Set(ByVal Value As String)
            _placeofdelivery = Value
        End Set
    End Property

    Property placeofreceipt() As String
        Get
            Return _placeofreceipt
        End Get
        Set(ByVal Value As String)
            _placeofreceipt = Value
        End Set
    End Property
    Property NoOfPkgs() As Integer
        Get
            Return _NoOfPkgs
        End Get
        Set(ByVal Value As Integer)
            _NoOfPkgs = Value
        End Set
    End Property

    Property packagestatus() As String
        Get
            Return _packagestatus
        End Get
        Set(ByVal Value As String)
            _packagestatus = Value
        End Set
    End Property

    ''' <summary>
    ''' Typed as String but stored as Decimal: the setter runs CDec with the current culture and
    ''' throws on text that does not parse, and the getter hands the Decimal back as text in the
    ''' current culture.
    ''' </summary>
    Property weight() As String
        Get
            Return _weight
        End Get
        Set(ByVal Value As String)
            _weight = CDec(Value)
        End Set
    End Property

    Property deliverycomment() As String
        Get
            Return _deliverycomment
        End Get
        Set(ByVal Value As String)
            _deliverycomment = Value
        End Set
    End Property
    Property PackageValue() As Decimal
        Get
            Return _packagevalue
        End Get
        Set(ByVal Value As Decimal)
            _packagevalue = Value
        End Set
    End Property

    Property deliverydate() As DateTime
        Get
            Return _deliverydate
        End Get
        Set(ByVal Value As DateTime)
            _deliverydate = Value
        End Set
    End Property


    Property idf() As trackingidf
        Get
            Return _idf
        End Get
        Set(ByVal Value As trackingidf)
            _idf = Value
        End Set
    End Property

    Property fcvr() As trackingfcvr
        Get
            Return _fcvr
        End Get
        Set(ByVal Value As trackingfcvr)
            _fcvr = Value
        End Set
    End Property

    Property boe() As trackingboe
        Get
            Return _boe
        End Get
        Set(ByVal Value As trackingboe)
            _boe = Value
        End Set
    End Property

    Property com() As trackingcompliance
        Get
            Return _com
        End Get
        Set(ByVal Value As trackingcompliance)
            _com = Value
        End Set
    End Property

    Property rel() As trackingrelease
        Get
            Return _rel
        End Get
        Set(ByVal Value As trackingrelease)
            _rel = Value
        End Set
    End Property


    Property itemcategory() As String
        Get
            Return _itemcategory
        End Get
        Set(ByVal Value As String)
            _itemcategory = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns the uppercased description, not a combination of client and package fields.
    ''' </summary>
    ReadOnly Property ClientPackage() As String
        Get
            Return description
        End Get
    End Property

    ''' <summary>
    ''' Counts calendar-day boundaries from the IDF submission date to today, so 23:59 yesterday
    ''' already gives 1 and a future date gives a negative count. Reads the ocean house's idf, not
    ''' this package's own idf field, and throws if norrarix or its idf is Nothing.
    ''' </summary>
    ReadOnly Property CCVRDays() As String
        Get
            CCVRDays = DateDiff(DateInterval.Day, Me.norrarix.idf.idfdatesubmitted, Now.Date)
        End Get
    End Property

    ReadOnly Property CCVRPetitionDays() As String
        Get
            ' Counts day boundaries the same way as CCVRDays, but from
            ' norrarix.fcvr.DatePetitioned. It throws if norrarix or its fcvr is Nothing, and the
            ' Long result comes back as text.
            CCVRPetitionDays = DateDiff(DateInterval.Day, Me.norrarix.fcvr.DatePetitioned, Now.Date)
        End Get
    End Property


    ''' <summary>
    ''' The Bil-based counters below all need norrarix.Bil set; the DateDiff result is returned as
    ''' text.
    ''' </summary>
    ReadOnly Property FileReceivedDays() As String
        Get
            FileReceivedDays = DateDiff(DateInterval.Day, Me.norrarix.Bil.AccountsDateFileReceived, Now.Date)
        End Get
    End Property

    ReadOnly Property BilledDays() As String
        Get
            ' The result grows by one at each midnight after the bill date, so a bill dated
            ' yesterday evening already reads 1.
            BilledDays = DateDiff(DateInterval.Day, Me.norrarix.Bil.BillDate, Now.Date)
        End Get
    End Property

    ReadOnly Property DispatchDays() As String
        Get
            DispatchDays = DateDiff(DateInterval.Day, Me.norrarix.Bil.DateDispatched, Now.Date)
        End Get
    End Property

    ReadOnly Property DeliveredDays() As String
        Get
            DeliveredDays = DateDiff(DateInterval.Day, Me.norrarix.Bil.DateBillDelivered, Now.Date)
        End Get
    End Property

    ''' <summary>
    ''' Days from release closure to the accounts file being received; positive when the file
    ''' arrived after closing. Needs norrarix, its rel and its Bil set.
    ''' </summary>
    ReadOnly Property DateClosedReceivedPeriod() As String
        Get
            ' Because DateDiff by day counts date boundaries, the periods from here through
            ' DateDispatchedDeliveredPeriod add up end to start. For example, 2 + 5 + 1 + 3 equals
            ' the day count from closure straight to bill delivery.
            DateClosedReceivedPeriod = DateDiff(DateInterval.Day, Me.norrarix.rel.dateClosed, Me.norrarix.Bil.AccountsDateFileReceived)
        End Get
    End Property

    ReadOnly Property DateReceivedBilledPeriod() As String
        Get
            ' Unlike the *Days properties, these periods do not depend on today. A file received
            ' three days before the bill date gives 3, and a bill dated before receipt gives a
            ' negative value.
            DateReceivedBilledPeriod = DateDiff(DateInterval.Day, Me.norrarix.Bil.AccountsDateFileReceived, Me.norrarix.Bil.BillDate)
        End Get
    End Property

    ReadOnly Property DateBilledDispatchedPeriod() As String
        Get
            DateBilledDispatchedPeriod = DateDiff(DateInterval.Day, Me.norrarix.Bil.BillDate, Me.norrarix.Bil.DateDispatched)
        End Get
    End Property


    ReadOnly Property DateDispatchedDeliveredPeriod() As String
        Get
            DateDispatchedDeliveredPeriod = DateDiff(DateInterval.Day, Me.norrarix.Bil.DateDispatched, Me.norrarix.Bil.DateBillDelivered)
        End Get
    End Property

    Property TonnageDeclared() As Decimal
        Get
            Return _TonnageDeclared
        End Get
        Set(ByVal Value As Decimal)
            _TonnageDeclared = Value
        End Set
    End Property
    Property TonnageDischarged() As Decimal
        Get
            Return _TonnageDischarged
        End Get
        Set(ByVal Value As Decimal)
            _TonnageDischarged = Value
        End Set
    End Property
    ''' <summary>
    ''' Set independently of TonnageDeclared and TonnageDischarged. Declared 10.5 and discharged
    ''' 10.2 give a difference only if the caller stores 0.3 here.
    ''' </summary>
    Property TonnageDifference() As Decimal
        Get
            Return _TonnageDifference
        End Get
        Set(ByVal Value As Decimal)
            _TonnageDifference = Value
        End Set
    End Property
    Property QuantityDeclared() As Integer
        Get
            Return _QuantityDeclared
        End Get
        Set(ByVal Value As Integer)
            _QuantityDeclared = Value
        End Set
    End Property
    Property QuantityDischarged() As Integer
        Get
            Return _QuantityDischarged
        End Get
        Set(ByVal Value As Integer)
            _QuantityDischarged = Value
        End Set
    End Property
    Property QuantityDifference() As Integer
        Get
            Return _QuantityDifference
        End Get
        Set(ByVal Value As Integer)
            _QuantityDifference = Value
        End Set
    End Property


    Property Portcall() As portcall
        Get
            Return _Portcall
        End Get
        Set(ByVal Value As portcall)
            _Portcall = Value
        End Set
    End Property
    Property PackageRemarks() As String
        Get
            ' Uppercased on set and get, like SerialNumber; a Nothing value throws.
            Return _PackageRemarks.ToUpper
        End Get
        Set(ByVal Value As String)
            _PackageRemarks = Value.ToUpper
        End Set
    End Property
    Property Shortages() As Integer
        Get
            Return _shortages
        End Get
        Set(ByVal Value As Integer)
            _shortages = Value
        End Set
    End Property


    ''' <summary>
    ''' Throws if Portcall is Nothing. The property exposes the port call's PortCallNumber, not its
    ''' PortCallID, which is what UpdatePortCallPackage sends.
    ''' </summary>
    Public ReadOnly Property PortCallPackageCombo() As Integer
        Get
            PortCallPackageCombo = Me.Portcall.PortCallNumber
        End Get
    End Property


    ''' <summary>
    ''' Every argument is optional, so row readers fill only the leading positions they need and
    ''' leave commas for the rest. Omitted strings become "", numbers become 0, objects become
    ''' Nothing, and omitted dates become DateTime.MinValue, because Nothing converts to the default
    ''' value for DateTime.
    ''' </summary>
    Public Sub New(Optional ByVal ppackageid As Integer = 0, Optional ByVal pnorrarix As norrarix = Nothing, Optional ByVal pclient As client = Nothing, Optional ByVal pdescription As String = "",
                    Optional ByVal ppackagetype As String = "", Optional ByVal pplaceofdelivery As String = "", Optional ByVal pNoOfPkgs As Integer = 0, Optional ByVal pplaceofreceipt As String = "",
                   Optional ByVal ppackagestatus As String = "", Optional ByVal pweight As Decimal = 0.0, Optional ByVal pdeliverycomment As String = "", Optional pdeliverydate As DateTime = Nothing,
                   Optional ByVal pitemcategory As String = "", Optional ByVal pidf As trackingidf = Nothing, Optional ByVal pfcvr As trackingfcvr = Nothing, Optional ByVal pboe As trackingboe = Nothing,
                   Optional ByVal pcom As trackingcompliance = Nothing, Optional ByVal prel As trackingrelease = Nothing, Optional ByVal pNoOfItemsInPkg As Integer = 0, Optional ByVal pSerialNumber As String = "", Optional ByVal pShelfNo As warehouseshelf = Nothing, Optional ByVal pSupplier As shippingagent = Nothing, Optional ByVal pBarcode As Byte() = Nothing, Optional ByVal pWarehouse As warehouse = Nothing, Optional ByVal pDateReceived As Date = Nothing, Optional ByVal pUser As User = Nothing, Optional pNoOfPackagesTaken As Integer = 0, Optional pNoOfPackagesLeft As Integer = 0, Optional ByVal pNoOfLocations As Integer = 0, Optional pNoOfItemsCollected As Integer = 0, Optional ByVal pPackageValue As Decimal = 0, Optional ByVal pTonnageDeclared As Decimal = 0, Optional ByVal pTonnageDischarged As Decimal = 0, Optional ByVal pTonnageDifference As Decimal = 0, Optional ByVal pQuantityDeclared As Integer = 0, Optional ByVal pQuantityDischarged As Integer = 0, Optional ByVal pQuantityDifference As Integer = 0, Optional pPortcall As portcall = Nothing, Optional pPackageRemarks As String = "", Optional pShortages As Integer = 0)

        Me._packageid = ppackageid
        Me._norrarix = pnorrarix
        Me._client = pclient
        ' Goes through the property rather than the field, so the description is uppercased at
        ' construction. Passing Nothing explicitly throws here.
        Me.description = pdescription
        Me._packagetype = ppackagetype
        Me._placeofdelivery = pplaceofdelivery
        Me._placeofreceipt = pplaceofreceipt
        Me._packagestatus = ppackagestatus
        ' Assigned straight to the Decimal field, bypassing the String weight setter and its CDec
        ' parse.
        Me._weight = pweight
        Me._NoOfPkgs = pNoOfPkgs
        Me._deliverycomment = pdeliverycomment
        Me.deliverydate = pdeliverydate
        Me._idf = pidf
        Me._fcvr = pfcvr
        Me._boe = pboe
        Me._com = pcom
        Me._rel = prel
        Me._itemcategory = pitemcategory
        Me.NoOfItemsInPkg = pNoOfItemsInPkg
        ' SerialNumber and PackageRemarks also go through their uppercasing setters, so Nothing
        ' for either throws.
        Me.SerialNumber = pSerialNumber
        Me.Shelf = pShelfNo
        Me.supplier = pSupplier
        Me.Barcode = pBarcode
        Me.MyWarehouse = pWarehouse
        Me.DateReceived = pDateReceived
        Me.MyUser = pUser
        Me.NoOfPackagesTaken = pNoOfPackagesTaken
        Me.NoOfPackagesLeft = pNoOfPackagesLeft
        Me.NoOfLocations = pNoOfLocations
        Me.NoOfItemsCollected = pNoOfItemsCollected
        Me.PackageValue = pPackageValue
        Me.TonnageDeclared = pTonnageDeclared
        Me.TonnageDischarged = pTonnageDischarged
        Me.TonnageDifference = pTonnageDifference
        Me.QuantityDeclared = pQuantityDeclared
        Me.QuantityDischarged = pQuantityDischarged
        Me.QuantityDifference = pQuantityDifference

        Me.Portcall = pPortcall
        Me.PackageRemarks = pPackageRemarks
        Me.Shortages = pShortages

    End Sub

    ''' <summary>
    ''' Inserts the package through the addpackage procedure and returns the rows the procedure
    ''' hands back as new package objects. It returns Nothing when connect() fails or on any error.
    ''' </summary>
    Public Function addpackage() As ArrayList
        Dim ti As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim mySQLCommand As New MySqlCommand

        Try
            If connect() Then
                With mySQLCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addpackage"

                    ' norrarix, client, Shelf, MyWarehouse, supplier and MyUser must all be set;
                    ' a missing one throws here, which the Catch turns into a message box and a
                    ' Nothing result.
                    .Parameters.AddWithValue("pnorrarixid", Me.norrarix.norrarixid)
                    .Parameters.AddWithValue("pcategory", Me.itemcategory)
                    .Parameters.AddWithValue("pclientid", Me.client.clientid)
                    .Parameters.AddWithValue("pdescription", Me.description)
                    .Parameters.AddWithValue("ppackagetype", Me.packagetype)
                    .Parameters.AddWithValue("pplaceofdelivery", Me.placeofdelivery)
                    ' ToTitleCase capitalises each word, so "dar es salaam" is sent as "Dar Es
                    ' Salaam". Words already in capitals are left as they are, so "DAR ES SALAAM"
                    ' is sent unchanged.
                    .Parameters.AddWithValue("pplaceofreceipt", ti.ToTitleCase(Me.placeofreceipt))
                    ' Sends the raw Decimal, so the value does not pass through current-culture
                    ' text formatting on its way to the database.
                    .Parameters.AddWithValue("pweight", Me._weight)
                    .Parameters.AddWithValue("pNoOfPkgs", Me.NoOfPkgs)

                    .Parameters.AddWithValue("pSerialNo", Me.SerialNumber)
                    .Parameters.AddWithValue("pShelfID", Me.Shelf.WarehouseshelfID)
                    .Parameters.AddWithValue("pWarehouseID", Me.MyWarehouse.warehouseid)
                    .Parameters.AddWithValue("pSupplierID", Me.supplier.shippingagentid)


                    ' If DateReceived was never set, DateTime.MinValue is sent.
                    .Parameters.AddWithValue("pDateReceived", Me.DateReceived)
                    .Parameters.AddWithValue("pUserID", Me.MyUser.userid)
                    .Parameters.AddWithValue("pNoOfLocations", Me.NoOfLocations)
                    .Parameters.AddWithValue("pValue", Me.PackageValue)


                    Dim reader As MySqlDataReader
                    Dim packages As New ArrayList
                    Dim opackage As package

                    reader = .ExecuteReader()

                    While reader.Read()

                        ' Arguments are positional: NoOfPkgs comes before placeofreceipt, and the
                        ' empty slot skips packagestatus so that packageweight lands in the weight
                        ' parameter. Every field after weight keeps its constructor default.
                        opackage = New package(reader.Item("packageid"),
                                               New norrarix(reader.Item("norrarixid")),
                                               New client(reader.Item("clientid"), reader.Item("clientname")),
                                reader("description"), reader("packagetype"), reader("placeofdelivery"),
                                 reader("NoOfPkgs"), reader("placeofreceipt"), , reader("packageweight"))


                        packages.Add(opackage)
                    End While

                    ' Assigning to the function name sets the return value without leaving. The
                    ' Finally block still runs and closes the connection before the list reaches
                    ' the caller.
                    addpackage = packages
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            ' _cn is the connection shared by all these methods, so it is closed after each call.
            ' The next call relies on connect() to open it again.
            If mySQLCommand.Connection IsNot Nothing Then mySQLCommand.Connection.Close()
            mySQLCommand.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Stores the Barcode bytes against packageid. It returns 1 when the procedure runs, and 0 on
    ''' an error or when connect() fails, because Integer defaults to 0.
    ''' </summary>
    Public Function AddBarcode() As Integer
        Dim mySQLCommand As New MySqlCommand
        Try
            If connect() Then
                With mySQLCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddBarcode"
                    .Parameters.AddWithValue("pPackageID", Me.packageid)
                    .Parameters.AddWithValue("pBarcode", Me.Barcode)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If mySQLCommand.Connection IsNot Nothing Then mySQLCommand.Connection.Close()
            mySQLCommand.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Records a received comment and date through addpackageReceivedComment, using norrarix,
    ''' packageid, deliverycomment and deliverydate. It returns False on an error or when connect()
    ''' fails.
    ''' </summary>
    Public Function addpackageReceived() As Boolean
        Dim ti As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim mySQLCommand As New MySqlCommand

        Try
            If connect() Then
                With mySQLCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addpackageReceivedComment"
                    .Parameters.AddWithValue("pnorrarixid", Me.norrarix.norrarixid)
                    .Parameters.AddWithValue("pComment", Me.deliverycomment)
                    .Parameters.AddWithValue("ppackageid", Me.packageid)
                    ' deliverydate is MinValue unless it was set, because the constructor default
                    ' is Nothing.
                    .Parameters.AddWithValue("pdatereceived", Me.deliverydate)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mySQLCommand.Connection IsNot Nothing Then mySQLCommand.Connection.Close()
            mySQLCommand.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Writes the six tonnage and quantity values plus the port call id for packageid. Portcall
    ''' must be set, or the id lookup throws and the method returns False.
    ''' </summary>
    Public Function UpdatePortCallPackage() As Boolean
        Dim ti As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim mySQLCommand As New MySqlCommand

        Try
            If connect() Then
                With mySQLCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "updatePortCallPackage"
                    .Parameters.AddWithValue("ppackageid", Me.packageid)
                    .Parameters.AddWithValue("pTonnageDeclared", Me.TonnageDeclared)
                    .Parameters.AddWithValue("pTonnageDischarged", Me.TonnageDischarged)
                    .Parameters.AddWithValue("pTonnageDifference", Me.TonnageDifference)
                    .Parameters.AddWithValue("pQuantityDeclared", Me.QuantityDeclared)
                    .Parameters.AddWithValue("pQuantityDischarged", Me.QuantityDischarged)
                    .Parameters.AddWithValue("pQuantityDifference", Me.QuantityDifference)
                    ' PortCallID is sent here, while PortCallPackageCombo exposes PortCallNumber.
                    .Parameters.AddWithValue("pPortcall", Me.Portcall.PortCallID)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mySQLCommand.Connection IsNot Nothing Then mySQLCommand.Connection.Close()
            mySQLCommand.Dispose()
        End Try
    End Function


    ''' <summary>
    ''' Reads every deliverynotes row for the given package id into minimal package objects. It
    ''' returns an empty list when no rows match, and Nothing on an error or when connect() fails.
    ''' </summary>
    Public Function selectdeliverynotebypkgid(ByVal pkgid As Integer) As ArrayList
        Dim ti As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim mySQLCommand As New MySqlCommand


        Try
            If connect() Then
                With mySQLCommand
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from deliverynotes where packageid = @pkgid"
                    ' The id is bound as a parameter rather than placed into the SQL text.
                    .Parameters.AddWithValue("@pkgid", pkgid)

                    Dim reader As MySqlDataReader
                    Dim packages As New ArrayList
                    Dim opackage As package

                    reader = .ExecuteReader()


                    While reader.Read()

                        ' The eight empty slots skip client through weight. collectioncomments
                        ' lands in deliverycomment and collectiondate in deliverydate, the same
                        ' pair addpackageReceived writes, and houseid becomes the norrarix id.
                        opackage = New package(reader.Item("packageid"), New norrarix(reader.Item("houseid")), , , , , , , , , reader("collectioncomments"), CDate(reader("collectiondate")))

                        packages.Add(opackage)
                    End While
                    ' Return inside Try still runs the Finally block, so the connection is closed
                    ' before the caller gets the list.
                    Return packages
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mySQLCommand.Connection IsNot Nothing Then mySQLCommand.Connection.Close()
            mySQLCommand.Dispose()
        End Try
    End Function

End Class
