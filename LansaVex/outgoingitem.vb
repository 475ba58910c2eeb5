' Wraps one outgoing (released) item record and moves it between the form layer and MySQL stored
' procedures. Instances act as both data holders and their own data-access objects: the instance
' methods send the current property values as procedure parameters, and the select functions build
' fresh instances from each result row. Each database method follows the same order: call
' connect(), attach the shared _cn connection to a new command, execute, then close the connection
' in Finally. Errors are caught, shown with MsgBox (except in selectCommoditybypkgid), and turned
' into Nothing, False or 0 instead of being rethrown.
Imports MySql.Data.MySqlClient
Imports MimeKit
Imports System.Net.Mail
Imports System.Drawing.Printing
Imports System.Globalization

''' <summary>
''' Serializing an instance also serializes every referenced object (item, employee, User, waybill,
''' clientinvoice), so those types must be serializable too.
''' </summary>
<Serializable> _
Public Class outgoingitem
    Private _outgoingitemID As Integer
    Private _CargoReleaseNo As String
    Private _authorizedBy As employee
    Private _user As User
    Private _Dispatched As Boolean

    Private _item As item
    Private _OutgoingQty As Integer

    Private _dispatchedDate As Date
    Private _dispatchedBy As employee
    Private _comments As String
    ''' <summary>
    ''' Raw image bytes; AddBarcode writes them, and SelectedOutgoingItem fills them from the
    ''' Barcode column.
    ''' </summary>
    Private _barcode As Byte()
    Private _waybill As waybill
    Private _invoice As clientinvoice
    Public Property Barcode() As Byte()
        Get
            Return _barcode
        End Get
        Set(ByVal value As Byte())
            _barcode = value
        End Set
    End Property
    Public Property Invoice() As clientinvoice
        Get
            Return _invoice
        End Get
        Set(ByVal value As clientinvoice)
            _invoice = value
        End Set
    End Property

    Public Property Waybill() As waybill
        Get
            Return _waybill
        End Get
        Set(ByVal value As waybill)
            _waybill = value
        End Set
    End Property

    Public Property Comments() As String
        Get
            Return _comments
        End Get
        Set(ByVal value As String)
            _comments = value
        End Set
    End Property
    Public Property AuthorizedBy() As employee
        Get
            Return _authorizedBy
        End Get
        Set(ByVal value As employee)
            _authorizedBy = value
        End Set
    End Property
    Public Property DispatchedDate() As Date
        Get
            Return _dispatchedDate
        End Get
        Set(ByVal value As Date)
            _dispatchedDate = value
        End Set
    End Property
    Public Property DispatchedBy() As employee
        Get
            Return _dispatchedBy
        End Get
        Set(ByVal value As employee)
            _dispatchedBy = value
        End Set
    End Property
    Public Property MyUser() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property
    Public Property OutgoingQty() As Integer
        Get
            Return _OutgoingQty
        End Get
        Set(ByVal value As Integer)
            _OutgoingQty = value
        End Set
    End Property
    Public Property outgoingitemID() As Integer
        Get
            Return _outgoingitemID
        End Get
        Set(ByVal value As Integer)
            _outgoingitemID = value
        End Set
    End Property
    Public Property CargoReleaseNo() As String
        Get
            Return _CargoReleaseNo
        End Get
        Set(ByVal value As String)
            _CargoReleaseNo = value
        End Set
    End Property
    Public Property myitem() As item
        Get
            Return _item
        End Get
        Set(ByVal value As item)
            _item = value
        End Set
    End Property
    ''' <summary>
    ''' Calendar days from the package's DateReceived to today, ignoring time of day because
    ''' Now.Date is used; it is negative if DateReceived is later than today.
    ''' </summary>
    Public ReadOnly Property NoOfDaysSpent As Integer
        Get
            ' For a day interval the week arguments have no effect; a package received three days
            ' before today yields 3. Throws if _item or its package is Nothing, so only call it on
            ' instances loaded with a package.
            Return DateDiff(DateInterval.Day, _item.package.DateReceived, Now.Date, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
        End Get

    End Property
    ''' <summary>
    ''' Joins package and item descriptions, for example "Crate" and "Tyres" give "Crate (Tyres)".
    ''' </summary>
    Public ReadOnly Property PackageNItems() As String
        Get
            Return _item.package.description + " (" + _item.Description + ")"
        End Get
    End Property
    ''' <summary>
    ''' Storage cost per item: locations times shelf-type unit cost times shelf quantity, divided by
    ''' items still in the package plus items already collected. Example: 2 * 5 * 3 = 30, over 4 + 2
    ''' = 6, gives 5, returned as the string "5".
    ''' </summary>
    Public ReadOnly Property PackageItemRate() As String
        Get
            ' Needs package, Shelf and WarehouseShelfType all present; the invoice and waybill
            ' loaders below read DateReceived, CostperUnit, ShelfTypeQty, NoOfItemsInPkg and
            ' NoOfItemsCollected into those nested objects.
            Return ((_item.package.NoOfLocations * _item.package.Shelf.WarehouseShelfType.CostPerUnit * _item.package.Shelf.ShelfTypeQty) / (_item.package.NoOfItemsInPkg + _item.package.NoOfItemsCollected))
        End Get

    End Property

    Public Property Dispatched() As Boolean
        Get
            Return _Dispatched
        End Get
        Set(ByVal value As Boolean)
            _Dispatched = value
        End Set
    End Property
    ''' <summary>
    ''' Every parameter is optional, so the loaders pass only the columns they read, by position:
    ''' ID, release number, item, quantity, authorizer, user, dispatch date, dispatched flag,
    ''' dispatcher, comments, barcode, waybill, invoice. Skipped arguments leave quantity at 1,
    ''' strings empty, Dispatched False and DispatchedDate at Date's minimum value.
    ''' </summary>
    Sub New(Optional ByVal poutgoingitemID As Integer = 0, Optional ByVal pCargoReleaseNo As String = "", Optional ByVal pitem As item = Nothing,
                                    Optional ByVal pOutgoingQty As Integer = 1, Optional ByVal pAuthorizedBy As employee = Nothing,
                                    Optional ByVal pUser As User = Nothing, Optional ByVal pDispatchedDate As Date = Nothing, Optional ByVal pDispatched As Boolean = False,
                                      Optional ByVal pDispatchedBy As employee = Nothing, Optional ByVal pComments As String = "", Optional ByVal pBarcode As Byte() = Nothing, Optional ByVal pWaybill As waybill = Nothing, Optional ByVal pInvoice As clientinvoice = Nothing)
        Me.outgoingitemID = poutgoingitemID
        Me.CargoReleaseNo = pCargoReleaseNo
        Me.myitem = pitem
        Me.OutgoingQty = pOutgoingQty
        Me.AuthorizedBy = pAuthorizedBy
        Me.MyUser = pUser
        Me.DispatchedDate = pDispatchedDate
        Me.Dispatched = pDispatched
        Me.DispatchedBy = pDispatchedBy
        Me.Comments = pComments
        Me.Barcode = pBarcode
        Me.Waybill = pWaybill
        Me.Invoice = pInvoice
    End Sub
    ''' <summary>
    ''' Inserts a new outgoing item from the item, quantity, authorizer, user and comments, and
    ''' returns a new instance holding only the ID and CargoReleaseNo that the procedure returns.
    ''' myitem, AuthorizedBy and MyUser must be set; a Nothing there raises inside the Try and ends
    ''' in the message box and Nothing.
    ''' </summary>
    Public Function addoutgoingitem() As outgoingitem

        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addoutgoingitem"
                    .Parameters.AddWithValue("pitemID", myitem.Itemid)
                    .Parameters.AddWithValue("pOutgoingQty", OutgoingQty)
                    .Parameters.AddWithValue("pAuthorizedByID", AuthorizedBy.employeeid)
                    .Parameters.AddWithValue("pUserID", MyUser.userid)
                    .Parameters.AddWithValue("pComments", Comments)
                    dr = .ExecuteReader
                    Dim lst As outgoingitem = Nothing
                    ' If the procedure returns several rows, only the last one is kept; with no
                    ' rows lst stays Nothing and that is returned.
                    While dr.Read
                        lst = New outgoingitem(dr("outgoingItemID"), dr("CargoReleaseNo"))
                    End While
                    dr.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception

            MsgBox(ex.Message)
            Return Nothing
        Finally
            ' The command's connection is the shared _cn, so this closes it for every caller; it
            ' is Nothing only when connect() failed before the assignment.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returns False, since every other path returns inside Try or
        ' Catch; the result is then Nothing.
        cmd.Cancel()
        Return Nothing
    End Function
    ''' <summary>
    ''' Marks the item as dispatched using myitem, outgoingitemID, DispatchedBy and DispatchedDate,
    ''' all of which must be set first. Returns True whenever the procedure runs without an
    ''' exception, whatever the number of rows it changes.
    ''' </summary>
    Public Function DispatchOutgoingItem() As Boolean

        Dim cmd As New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "DispatchOutgoingItem"
                    .Parameters.AddWithValue("pitemID", myitem.Itemid)
                    .Parameters.AddWithValue("pOutgoingItemID", outgoingitemID)
                    .Parameters.AddWithValue("pdispatchedByID", DispatchedBy.employeeid)
                    ' Without an explicit DispatchedDate this sends Date's minimum value, the
                    ' constructor default.
                    .Parameters.AddWithValue("pDispatcheddate", DispatchedDate)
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
        cmd.Cancel()
        Return False
    End Function
    ''' <summary>
    ''' Stores the Barcode bytes against outgoingitemID; set both first. Returns 1 on success, 0 on
    ''' an exception or when connect() fails.
    ''' </summary>
    Public Function AddBarcode() As Integer

        Dim cmd As New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddOutGoingItemBarcode"
                    .Parameters.AddWithValue("pOutItemID", outgoingitemID)
                    .Parameters.AddWithValue("pBarcode", Barcode)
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

        Return 0
    End Function
    ''' <summary>
    ''' Removes the waybill link for this outgoing item and item pair; outgoingitemID and myitem
    ''' must be set. Returns 1 or 0 like AddBarcode.
    ''' </summary>
    Public Function DeleteWaybillPackage() As Integer

        Dim cmd As New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "DeleteWaybillPackage"
                    .Parameters.AddWithValue("pOutgoingItemID", outgoingitemID)
                    .Parameters.AddWithValue("pItemID", myitem.Itemid)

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

        Return 0
    End Function
    ''' <summary>
    ''' Creates an outgoing record from CargoReleaseNo, item and Dispatched and returns the new
    ''' outgoingitemID. If connect() returns False the function runs off its end and yields the
    ''' Integer default 0, the same value as on error.
    ''' </summary>
    Public Function addoutgoingitemRet() As Integer

        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addoutgoingitemRet"
                    ' Release numbers are stored upper-cased, so "ab12" is sent as "AB12"; a
                    ' Nothing CargoReleaseNo would throw here, though the constructor default is
                    ' an empty string.
                    .Parameters.AddWithValue("pCargoReleaseNo", CargoReleaseNo.ToUpper)
                    .Parameters.AddWithValue("pitemid", myitem.Itemid)
                    .Parameters.AddWithValue("pDispatched", Dispatched)

                    dr = .ExecuteReader
                    Dim lst As Integer
                    ' With several rows the last ID wins; with none lst keeps its default 0.
                    While dr.Read
                        lst = dr("outgoingitemID")
                    End While
                    dr.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception

            MsgBox(ex.Message)
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        cmd.Cancel()

    End Function
    ''' <summary>
    ''' Rewrites the stored record from nine properties; Comments, Barcode, Waybill and Invoice are
    ''' not part of this call. AuthorizedBy, MyUser, DispatchedBy and myitem must all be non-Nothing
    ''' or the call fails into the catch and returns False.
    ''' </summary>
    Public Function editoutgoingitem() As Boolean
        Dim Ci As CultureInfo = New CultureInfo("en-US", False)
        Dim Ti As TextInfo = Ci.TextInfo
        Dim cmd As New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editoutgoingitem"
                    .Parameters.AddWithValue("poutgoingitemID", outgoingitemID)
                    .Parameters.AddWithValue("pCargoReleaseNo", CargoReleaseNo)
                    .Parameters.AddWithValue("pitemID", myitem.Itemid)
                    .Parameters.AddWithValue("pOutgoingQty", OutgoingQty)
                    .Parameters.AddWithValue("pAuthorizedByID", AuthorizedBy.employeeid)
                    .Parameters.AddWithValue("pUserID", MyUser.userid)
                    ' An unset DispatchedDate is written as Date's minimum value.
                    .Parameters.AddWithValue("pDispatchedDate", DispatchedDate)
                    .Parameters.AddWithValue("pDispatched", Dispatched)
                    .Parameters.AddWithValue("pDispatchedByID", DispatchedBy.employeeid)
                    .ExecuteNonQuery()

                    cmd.Dispose()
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
        cmd.Cancel()
    End Function
    ''' <summary>
    ''' Lists the commodity items of one package, each wrapped with outgoingitemID 0 and an empty
    ''' CargoReleaseNo, so the entries carry only the item and its OutgoingQty. Errors return
    ''' Nothing without a message box.
    ''' </summary>
    Public Function selectCommoditybypkgid(ByVal pkgID As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectCommodityItemsByPackageID"
                    .Parameters.AddWithValue("pPackageID", pkgID)
                    Dim lst As New ArrayList
                    dr = .ExecuteReader
                    Dim outgoingitem As outgoingitem
                    While dr.Read
                        ' IIf evaluates both branches, which is harmless here because they are
                        ' plain values; a NULL quantitycollected becomes 0 and a NULL
                        ' lastdatecollected becomes a fixed fallback date string.
                        outgoingitem = New outgoingitem(0, "", New item(dr("itemid"), dr("itemdescription"), dr("quantity"), dr("ItemCategory"), New package(dr("packageid")), , , IIf(dr("quantitycollected") Is DBNull.Value, 0, dr("quantitycollected")), IIf(dr("lastdatecollected") Is DBNull.Value, "2009-01-01", dr("lastdatecollected")), "", "", "", dr("QuantityLeft")), dr("OutgoingQty"))
                        lst.Add(outgoingitem)
                    End While
                    dr.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
            ' Silent failure: callers must test for Nothing, since no message is shown here.
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Searches by CargoReleaseNo with one LIKE condition per space-separated word, joined by OR,
    ''' each bound as a parameter rather than pasted into the SQL. Returns instances holding only
    ''' outgoingitemID, CargoReleaseNo and an item ID.
    ''' </summary>
    Public Function searchitem(ByVal sql As String) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn


                    Dim LinkedOprDelimiter As String = ""
                    Dim InnerLinkedOprDelimiter As String = ""
                    Dim likexpression As String = ""
                    Dim sqlcolumns() As String = {"CargoReleaseNo"}
                    ' Splitting on single spaces keeps empty words, so "" or a double space gives
                    ' a term that becomes "%%", which matches any non-null CargoReleaseNo.
                    Dim terms() As String = sql.Split(New Char() {CType(" ", Char)})
                    Dim termIndex As Integer = 0
                    For Each term As String In terms
                        likexpression += LinkedOprDelimiter
                        InnerLinkedOprDelimiter = ""
                        For Each sqlcolumn As String In sqlcolumns
                            ' sqlcolumns holds one column, so the inner loop adds one condition
                            ' per term; adding columns would join them with " or " inside the same
                            ' parenthesis group.
                            likexpression += InnerLinkedOprDelimiter & sqlcolumn & " like @term" & termIndex
                            InnerLinkedOprDelimiter = " or "
                        Next
                        .Parameters.AddWithValue("@term" & termIndex, "%" & term & "%")
                        termIndex += 1

                        ' Set after the first term so the separator is only placed between groups,
                        ' never before the first one.
                        LinkedOprDelimiter = ") or ("
                    Next
                    ' Example: input "AB 12" gives "select * from items where ((CargoReleaseNo
                    ' like @term0) or (CargoReleaseNo like @term1))" with @term0 = "%AB%" and
                    ' @term1 = "%12%".
                    likexpression = "select * from items where ((" & likexpression + "))"
                    .CommandText = likexpression
                    .CommandType = CommandType.Text
                    Dim lst As New ArrayList
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim itm As outgoingitem
                    While dr.Read
                        ' The rows come from the items table, which must therefore supply
                        ' outgoingitemID, CargoReleaseNo and itemid columns, or the reader throws
                        ' and the result is Nothing.
                        itm = New outgoingitem(dr("outgoingitemID"), dr("CargoReleaseNo"), New item(dr("itemid")))
                        lst.Add(itm)
                    End While
                    dr.Close()
                    Return lst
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
    ''' Runs selectoutgoingitems without parameters, so the row set is decided entirely by that
    ''' procedure. Each row becomes a full record with item, package ID, authorizer, user, dispatch
    ''' date, flag and dispatcher.
    ''' </summary>
    Public Function selectoutgoingitemByClient() As ArrayList

        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectoutgoingitems"
                    dr = .ExecuteReader
                    Dim lst As New ArrayList
                    Dim outgoingitem As outgoingitem
                    While dr.Read
                        ' A NULL in DispatchedDate, Dispatched or any ID column cannot be
                        ' converted, so one such row sends the whole call to the catch and returns
                        ' Nothing, not a partial list.
                        outgoingitem = New outgoingitem(dr("outgoingitemID"), dr("CargoReleaseNo"), New item(dr("itemid"), dr("ItemDescription"), dr("Quantity"), dr("ItemCategory"), New package(dr("PackageID"))), dr("OutgoingQty"), New employee(dr("AuthorizedByID")), New User(dr("userID"), dr("fullname"), dr("username")), dr("DispatchedDate"), dr("Dispatched"), New employee(dr("DispatchedByID")))
                        lst.Add(outgoingitem)
                    End While
                    dr.Close()
                    Return lst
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
    ''' Loads a client's outgoing packages with the pricing detail PackageItemRate and NoOfDaysSpent
    ''' need: shelf type unit and cost, charge, shelf quantity, dates and item counts. Only the
    ''' first six constructor arguments are filled, so user, dispatch and waybill data stay empty.
    ''' </summary>
    Public Function selectoutgoingitemByClientInvoice(ByVal vClientID As Integer) As ArrayList

        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectOutGoingPackageByClientInvoice"
                    .Parameters.AddWithValue("pClientID", vClientID)
                    dr = .ExecuteReader
                    Dim lst As New ArrayList
                    Dim outgoingitem As outgoingitem
                    While dr.Read
                        ' The nested warehouseshelf and WarehouseShelfType get ID 0 and empty
                        ' codes; only their cost fields and the charge come from the row.
                        outgoingitem = New outgoingitem(dr("outgoingitemID"), dr("CargoReleaseNo"), New item(dr("itemid"), dr("ItemDescription"), dr("Quantity"), dr("ItemCategory"), New package(dr("PackageID"), New norrarix(dr("NorrarixID")), , dr("Description"), dr("PackageType"), , , , dr("PackageStatus"), , , , , , , , , , dr("NoOfItemsInPkg"), dr("SerialNo"), New warehouseshelf(0, "", New WarehouseShelfType(0, "", dr("Unit"), dr("CostperUnit")), , New charge(dr("ChargeID"), dr("Chargename"), dr("ChargeType"), , dr("rate")), dr("ShelfTypeQty")), , , , dr("DateReceived"), , , , dr("NoOfLocationUnits"), dr("NoOfItemsCollected"))), dr("OutgoingQty"), New employee(dr("AuthorizedByID")))
                        lst.Add(outgoingitem)
                    End While
                    dr.Close()
                    Return lst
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
    ''' Same package and pricing mapping as the client-invoice loader, plus the client on the
    ''' norrarix object and the Waybill and Invoice references, so this is the loader to use when
    ''' those links are needed.
    ''' </summary>
    Public Function SelectAllOutGoingPackages() As ArrayList

        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectAllOutGoingPackages"
                    dr = .ExecuteReader
                    Dim lst As New ArrayList
                    Dim outgoingitem As outgoingitem
                    While dr.Read
                        ' The six skipped arguments between authorizer and waybill keep their
                        ' defaults, so user, dispatch date and flag, dispatcher, comments and
                        ' barcode are not loaded here.
                        outgoingitem = New outgoingitem(dr("outgoingitemID"), dr("CargoReleaseNo"), New item(dr("itemid"), dr("ItemDescription"), dr("Quantity"), dr("ItemCategory"), New package(dr("PackageID"), New norrarix(dr("NorrarixID")), New client(dr("ClientID"), dr("Clientname")), dr("Description"), dr("PackageType"), , , , dr("PackageStatus"), , , , , , , , , , dr("NoOfItemsInPkg"), dr("SerialNo"), New warehouseshelf(0, "", New WarehouseShelfType(0, "", dr("Unit"), dr("CostperUnit")), , New charge(dr("ChargeID"), dr("Chargename"), dr("ChargeType"), , dr("rate")), dr("ShelfTypeQty")), , , , dr("DateReceived"), , , , dr("NoOfLocationUnits"), dr("NoOfItemsCollected"))), dr("OutgoingQty"), New employee(dr("AuthorizedByID")), , , , , , , New waybill(dr("Waybillid"), , , , , , , , , dr("WaybillNumber")), New clientinvoice(dr("InvoiceID")))
                        lst.Add(outgoingitem)
                    End While
                    dr.Close()
                    Return lst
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
    ''' Mirrors selectoutgoingitemByClientInvoice field for field and differs only in calling
    ''' SelectOutGoingPackageByClientInvoicePaid; changes to one mapping usually belong in both.
    ''' </summary>
    Public Function selectoutgoingitemByClientInvoicePaid(ByVal vClientID As Integer) As ArrayList

        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectOutGoingPackageByClientInvoicePaid"
                    .Parameters.AddWithValue("pClientID", vClientID)
                    dr = .ExecuteReader
                    Dim lst As New ArrayList
                    Dim outgoingitem As outgoingitem
                    While dr.Read
                        outgoingitem = New outgoingitem(dr("outgoingitemID"), dr("CargoReleaseNo"), New item(dr("itemid"), dr("ItemDescription"), dr("Quantity"), dr("ItemCategory"), New package(dr("PackageID"), New norrarix(dr("NorrarixID")), , dr("Description"), dr("PackageType"), , , , dr("PackageStatus"), , , , , , , , , , dr("NoOfItemsInPkg"), dr("SerialNo"), New warehouseshelf(0, "", New WarehouseShelfType(0, "", dr("Unit"), dr("CostperUnit")), , New charge(dr("ChargeID"), dr("Chargename"), dr("ChargeType"), , dr("rate")), dr("ShelfTypeQty")), , , , dr("DateReceived"), , , , dr("NoOfLocationUnits"), dr("NoOfItemsCollected"))), dr("OutgoingQty"), New employee(dr("AuthorizedByID")))
                        lst.Add(outgoingitem)
                    End While
                    dr.Close()
                    Return lst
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
    ''' Loads the outgoing packages on one waybill with the same pricing mapping as the invoice
    ''' loaders; the Waybill property itself is not filled in.
    ''' </summary>
    Public Function SelectOutGoingPackageByWaybillID(ByVal vWyBillID As Integer) As ArrayList

        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectOutGoingPackageByWaybillID"
                    .Parameters.AddWithValue("pWaybillID", vWyBillID)
                    dr = .ExecuteReader
                    Dim lst As New ArrayList
                    Dim outgoingitem As outgoingitem
                    While dr.Read
                        outgoingitem = New outgoingitem(dr("outgoingitemID"), dr("CargoReleaseNo"), New item(dr("itemid"), dr("ItemDescription"), dr("Quantity"), dr("ItemCategory"), New package(dr("PackageID"), New norrarix(dr("NorrarixID")), , dr("Description"), dr("PackageType"), , , , dr("PackageStatus"), , , , , , , , , , dr("NoOfItemsInPkg"), dr("SerialNo"), New warehouseshelf(0, "", New WarehouseShelfType(0, "", dr("Unit"), dr("CostperUnit")), , New charge(dr("ChargeID"), dr("Chargename"), dr("ChargeType"), , dr("rate")), dr("ShelfTypeQty")), , , , dr("DateReceived"), , , , dr("NoOfLocationUnits"), dr("NoOfItemsCollected"))), dr("OutgoingQty"), New employee(dr("AuthorizedByID")))
                        lst.Add(outgoingitem)
                    End While
                    dr.Close()
                    Return lst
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
    ''' Calls the same selectoutgoingitems procedure as selectoutgoingitemByClient but maps a
    ''' different column set, so that procedure must return the columns both mappings read. This one
    ''' is display-oriented: client, shelf code, warehouse name, employee names, quantities,
    ''' Dispatched and Barcode.
    ''' </summary>
    Public Function SelectedOutgoingItem() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectoutgoingitems"
                    dr = .ExecuteReader
                    Dim lst As New ArrayList
                    Dim outgoingitem As outgoingitem
                    While dr.Read
                        ' The package, norrarix, shelf and employee objects are built without IDs,
                        ' so entries from here cannot be fed back to methods that send those IDs;
                        ' DispatchedBy and MyUser stay Nothing.
                        outgoingitem = New outgoingitem(dr("outgoingitemID"), dr("CargoReleaseNo"), New item(dr("itemid"), dr("itemDescription"), dr("Quantity"), , New package(, New norrarix(, New client(dr("ClientID"), dr("Clientname"))), , dr("Description"), dr("PackageType"), , dr("NoOfPkgs"), , dr("Packagestatus"), , , , , , , , , , dr("NoOfItemsInPkg"), dr("SerialNo"), New warehouseshelf(, dr("ShelfCode")), , , New warehouse(, dr("warehousename"))), , , dr("quantitycollected"), , , , , dr("QuantityLeft")), dr("OutgoingQty"), New employee(, dr("employeename"), , , , , , , , , dr("employeeLastName"), dr("EmployeeMiddleName")), , , dr("Dispatched"), , , dr("Barcode"))
                        lst.Add(outgoingitem)
                    End While
                    dr.Close()
                    Return lst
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
    ''' Returns light entries for one ocean header ID, each holding only outgoingitemID and a
    ''' quantity.
    ''' </summary>
    Public Function selectBLoutgoingitem(ByVal oceanHID As Integer) As ArrayList

        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectBLoutgoingitem"
                    .Parameters.AddWithValue("poceanHID", oceanHID)
                    dr = .ExecuteReader
                    Dim lst As New ArrayList
                    Dim out As outgoingitem
                    While dr.Read
                        ' The NoOfOutgoingQtys column is placed into OutgoingQty, the fourth
                        ' constructor argument; release number and item keep their defaults.
                        out = New outgoingitem(dr("outgoingitemID"), , , dr("NoOfOutgoingQtys"))
                        lst.Add(out)
                    End While
                    dr.Close()
                    Return lst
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
    ''' Deletes the record with this outgoingitemID; returns 1 on success, 0 on an exception, and
    ''' the Integer default 0 when connect() fails.
    ''' </summary>
    Public Function deleteoutgoingitem() As Integer

        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteoutgoingitem"
                    .Parameters.AddWithValue("poutgoingitemID", outgoingitemID)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception

            ' Shows the error with an exclamation icon and an empty title, unlike the plain
            ' message boxes elsewhere in this class.
            MsgBox(ex.Message, vbExclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function


End Class
