' Runs one of four MySQL stored procedures over the connection that connect() opens into _cn,
' turns each returned row into a new package object, and collects them in an ArrayList. Two
' procedures take no argument. One takes the instance's packageid and one takes client.clientid,
' so the caller sets that value before calling. All four map largely the same named columns into a
' package graph (norrarix, client, shelf and shelf type, supplier, warehouse, receiving user) and
' put literal placeholders in every constructor slot the row does not fill. Each function closes
' the connection in Finally, shows any exception in a message box, and returns Nothing on failure
' or an empty list when no rows come back.
Imports MySql.Data.MySqlClient

Partial Public Class package

    ''' <summary>
    ''' Loads packages not yet out of the warehouse through the selectpackageEXWHAll stored
    ''' procedure. Returns Nothing if connect() fails or any step throws, because the exception is
    ''' caught and shown. If no rows come back, the result is an empty list, so callers can tell a
    ''' failed load from an empty one.
    ''' </summary>
    Public Function selectpackageAllExWH() As ArrayList
        ' myreader is assigned only inside the With block, after connect() succeeds, and is closed
        ' explicitly only on the success path after the loop.
        Dim myreader As MySqlDataReader
        ' The command is created before Try so Finally can dispose it in every case, including
        ' when connect() returns False and the command is never used.
        Dim mycmd As New MySqlCommand
        Dim mypackage As package
        ' The Try covers connect(), the query and the row mapping, so a failure at any of these
        ' steps ends in the Catch message box and a Nothing result.
        Try
            ' When connect() returns False the If body is skipped and mycmd.Connection is never
            ' assigned, which is why the Finally guard tests it for Nothing.
            If connect() Then
                With mycmd
                    ' The command uses the shared _cn field rather than its own connection, so the
                    ' Close in Finally closes _cn itself.
                    .Connection = _cn
                    ' With StoredProcedure, CommandText is the procedure name rather than SQL
                    ' text, so all row filtering happens inside the procedure and none in this
                    ' method.
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackageEXWHAll"
                    ' Every column below is read by name. If the procedure stops returning any one
                    ' of them, Item throws, the Catch shows it and the method returns Nothing
                    ' instead of a partial list.
                    myreader = .ExecuteReader
                End With

                ' ArrayList is untyped, so callers receive Object elements and must cast each one
                ' to package.
                Dim mypkgarraylist As New ArrayList
                ' Read advances one row per pass and returns False after the last row. Each pass
                ' builds a fresh object graph, so two rows for the same client give two separate
                ' client objects with equal values.
                While myreader.Read
                    ' Only packagetype, NoOfPkgs, packageweight and Category are checked for
                    ' DBNull and replaced with "", 0, 0.00 and "". Every other column reaches its
                    ' constructor exactly as read, so a NULL there arrives as DBNull.Value.
                    ' Example: packageweight NULL and NoOfPkgs 3 pass 0.00 and 3. Unlike the other
                    ' three functions, this one fills the norrarix's fourth slot with an
                    ' OceanMaster that carries cepsrotation, BoxFileNo and DeclarationNumber from
                    ' the row. The supplier and receiving User get id 0 and only a name.
                    mypackage = New package(myreader.Item("packageid"), _
                                        New norrarix(myreader.Item("norrarixid"), _
                                                       Nothing, "", _
                                                       New OceanMaster(0, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, _
                                                                                      Nothing, 0.00D, 0.00D, Nothing, Nothing, "Expected", Nothing, _
                                                                                      Nothing, "", Nothing, Nothing, "", "", Nothing, myreader.Item("cepsrotation"), _
                                                                                      Nothing, Nothing, Nothing, "", "", myreader.Item("BoxFileNo"), Nothing, myreader.Item("DeclarationNumber"), "", 0, 0, _
                                                                                      0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), _
                                                       myreader.Item("HouseBillOfLading"), 0.00D, 0.00D, "", "", Nothing, Nothing, _
                                                       False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, _
                                                       "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, _
                                                       "", "", "", Nothing, "", "", "", "", "", Nothing), _
                                        New client(myreader.Item("clientid"), myreader.Item("clientname"), _
                                                   myreader.Item("clientaddress"), myreader.Item("clientcity"), "", _
                                                   myreader.Item("clientemail"), myreader.Item("clientphone"), myreader.Item("clientcountry"), "", "", 0.00, 1, "", Nothing, "", 0.00, _
                                                   False, "", "", Nothing, 0.00), myreader.Item("description"), _
                                        IIf(myreader.Item("packagetype") Is DBNull.Value, "", myreader.Item("packagetype")), _
                                        myreader.Item("placeofdelivery"), _
                                        IIf(myreader.Item("NoOfPkgs") Is DBNull.Value, 0, myreader.Item("NoOfPkgs")), _
                                        myreader.Item("placeofreceipt"), _
                                        myreader.Item("packagestatus"), _
                                        IIf(myreader.Item("packageweight") Is DBNull.Value, 0.00, myreader.Item("packageweight")), "", Nothing, _
                                        IIf(myreader.Item("Category") Is DBNull.Value, "", myreader.Item("Category")), _
                                        Nothing, Nothing, Nothing, Nothing, Nothing, myreader.Item("NoOfItemsInPkg"), _
                                        myreader.Item("SerialNo"), _
                                        New warehouseshelf(myreader("ShelfID"), myreader("ShelfCode"), _
                                                           New WarehouseShelfType(myreader("ShelfTypeId"), myreader("ShelfType"), myreader("Unit"), myreader("CostPerUnit"), Nothing), _
                                                           myreader("ShelfStatus"), Nothing, 0, Nothing), _
                                        New shippingagent(0, myreader("SupplierName"), "", "", "", "", "", "", ""), _
                                        myreader("Barcode"), _
                                        New warehouse(myreader("WarehouseID"), myreader("WarehouseName"), "", "", Nothing), _
                                        myreader("DateReceived"), _
                                        New User(0, myreader("ReceivedByName"), "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, _
                                        False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), _
                                        0, myreader("PkgQtyLeft"), myreader("NoOfLocationUnits"), 0, myreader("PackageValue"), 0.00, 0.00, 0.00, 0, 0, 0, Nothing, "", 0)

                    ' Packages are added in the order the procedure returns rows. This method does
                    ' no sorting or de-duplication.
                    mypkgarraylist.Add(mypackage)
                End While
                ' This line runs only when every row was mapped. If mapping throws partway,
                ' control jumps to Catch and the reader is not closed here.
                myreader.Close()
                ' Returning inside Try still runs Finally, so the connection is closed and the
                ' command disposed before the caller gets the list.
                Return mypkgarraylist
            End If
        Catch ex As Exception
            ' The exception is shown and then swallowed, so callers only see a Nothing result and
            ' never the exception itself.
            MsgBox(ex.Message)
        Finally
            If mycmd.Connection IsNot Nothing Then
                ' This closes _cn even after a successful load, so each call leaves the shared
                ' connection closed.
                mycmd.Connection.Close()
            End If
            ' Dispose releases the command. The connection is closed separately by the explicit
            ' Close above.
            mycmd.Dispose()
        End Try
        ' Reached only when connect() returned False or an exception was caught and shown above.
        Return Nothing
    End Function

    ''' <summary>
    ''' Loads whatever rows the selectpackagebyPackageID procedure returns for this instance's
    ''' current packageid, so packageid must be set before the call. The result is a list even
    ''' though a single ID is searched. It holds one package per returned row and may be empty, and
    ''' it is Nothing when connect() fails or an exception is caught.
    ''' </summary>
    Public Function selectpackagebyPackageID() As ArrayList
        Dim myreader As MySqlDataReader
        Dim mycmd As New MySqlCommand
        Dim mypackage As package
        Try
            If connect() Then
                With mycmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackagebyPackageID"
                    ' AddWithValue captures packageid's value at this moment. The name pPackageID
                    ' is how the value binds to the procedure's parameter.
                    .Parameters.AddWithValue("pPackageID", packageid)
                    myreader = .ExecuteReader
                End With

                Dim mypkgarraylist As New ArrayList
                While myreader.Read
                    ' The norrarix gets Nothing in its fourth slot, so cepsrotation, BoxFileNo and
                    ' DeclarationNumber are not read and this procedure does not need to return
                    ' them. Callers find no OceanMaster object in that slot. The other columns and
                    ' the four DBNull substitutions match selectpackageAllExWH.
                    mypackage = New package(myreader.Item("packageid"), _
                                        New norrarix(myreader.Item("norrarixid"), _
                                                       Nothing, "", Nothing, _
                                                       myreader.Item("HouseBillOfLading"), 0.00D, 0.00D, "", "", Nothing, Nothing, _
                                                       False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, _
                                                       "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, _
                                                       "", "", "", Nothing, "", "", "", "", "", Nothing), _
                                        New client(myreader.Item("clientid"), myreader.Item("clientname"), _
                                                   myreader.Item("clientaddress"), myreader.Item("clientcity"), "", _
                                                   myreader.Item("clientemail"), myreader.Item("clientphone"), myreader.Item("clientcountry"), "", "", 0.00, 1, "", Nothing, "", 0.0, _
                                                   False, "", "", Nothing, 0.00), myreader.Item("description"), _
                                        IIf(myreader.Item("packagetype") Is DBNull.Value, "", myreader.Item("packagetype")), _
                                        myreader.Item("placeofdelivery"), _
                                        IIf(myreader.Item("NoOfPkgs") Is DBNull.Value, 0, myreader.Item("NoOfPkgs")), _
                                        myreader.Item("placeofreceipt"), _
                                        myreader.Item("packagestatus"), _
                                        IIf(myreader.Item("packageweight") Is DBNull.Value, 0.00, myreader.Item("packageweight")), "", Nothing, _
                                        IIf(myreader.Item("Category") Is DBNull.Value, "", myreader.Item("Category")), _
                                        Nothing, Nothing, Nothing, Nothing, Nothing, myreader.Item("NoOfItemsInPkg"), _
                                        myreader.Item("SerialNo"), _
                                        New warehouseshelf(myreader("ShelfID"), myreader("ShelfCode"), _
                                                           New WarehouseShelfType(myreader("ShelfTypeId"), myreader("ShelfType"), myreader("Unit"), myreader("CostPerUnit"), Nothing), _
                                                           myreader("ShelfStatus"), Nothing, 0, Nothing), _
                                        New shippingagent(0, myreader("SupplierName"), "", "", "", "", "", "", ""), _
                                        myreader("Barcode"), _
                                        New warehouse(myreader("WarehouseID"), myreader("WarehouseName"), "", "", Nothing), _
                                        myreader("DateReceived"), _
                                        New User(0, myreader("ReceivedByName"), "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, _
                                        False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), _
                                        0, myreader.Item("PkgQtyLeft"), myreader.Item("NoOfLocationUnits"), 0, myreader.Item("PackageValue"), 0.00, 0.00, 0.00, 0, 0, 0, Nothing, "", 0)
                    ' As above, rows are added in procedure order, one new package per row.
                    mypkgarraylist.Add(mypackage)
                End While
                myreader.Close()
                ' An empty list here means the procedure returned no row for this packageid, not
                ' that the load failed.
                Return mypkgarraylist
            End If
        Catch ex As Exception
            ' A column missing from this procedure's result set ends here, because Item throws on
            ' an unknown name, and the method returns Nothing.
            MsgBox(ex.Message)

        Finally
            If mycmd.Connection IsNot Nothing Then
                ' Runs on success as well as on failure, leaving _cn closed after the lookup.
                mycmd.Connection.Close()
            End If
            mycmd.Dispose()
        End Try
        ' Callers must test for Nothing before iterating, because Nothing and an empty list mean
        ' different outcomes.
        Return Nothing
    End Function


    ''' <summary>
    ''' Loads the rows the selectCurrentpackages procedure returns. It passes no parameter, so the
    ''' result depends on no field of this instance. Which packages count as current is decided
    ''' entirely inside the procedure.
    ''' </summary>
    Public Function selectCurrentpackages() As ArrayList
        Dim myreader As MySqlDataReader
        Dim mycmd As New MySqlCommand
        Dim mypackage As package
        Try
            ' When connect() fails, nothing below runs until Finally, and the method returns
            ' Nothing.
            If connect() Then
                With mycmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectCurrentpackages"
                    myreader = .ExecuteReader
                End With

                Dim mypkgarraylist As New ArrayList
                While myreader.Read
                    ' Each of the four functions has its own copy of this constructor call. A
                    ' change to the columns read or to the package constructor's argument list
                    ' therefore has to be repeated in each copy.
                    mypackage = New package(myreader.Item("packageid"), _
                                        New norrarix(myreader.Item("norrarixid"), _
                                                       Nothing, "", Nothing, _
                                                       myreader.Item("HouseBillOfLading"), 0.00D, 0.00D, "", "", Nothing, Nothing, _
                                                       False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, _
                                                       "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, _
                                                       "", "", "", Nothing, "", "", "", "", "", Nothing), _
                                        New client(myreader.Item("clientid"), myreader.Item("clientname"), _
                                                   myreader.Item("clientaddress"), myreader.Item("clientcity"), "", _
                                                   myreader.Item("clientemail"), myreader.Item("clientphone"), myreader.Item("clientcountry"), "", "", 0.00, 1, "", Nothing, "", 0.00, _
                                                   False, "", "", Nothing, 0.00), myreader.Item("description"), _
                                        IIf(myreader.Item("packagetype") Is DBNull.Value, "", myreader.Item("packagetype")), _
                                        myreader.Item("placeofdelivery"), _
                                        IIf(myreader.Item("NoOfPkgs") Is DBNull.Value, 0, myreader.Item("NoOfPkgs")), _
                                        myreader.Item("placeofreceipt"), _
                                        myreader.Item("packagestatus"), _
                                        IIf(myreader.Item("packageweight") Is DBNull.Value, 0.00, myreader.Item("packageweight")), "", Nothing, _
                                        IIf(myreader.Item("Category") Is DBNull.Value, "", myreader.Item("Category")), _
                                        Nothing, Nothing, Nothing, Nothing, Nothing, myreader.Item("NoOfItemsInPkg"), _
                                        myreader.Item("SerialNo"), _
                                        New warehouseshelf(myreader("ShelfID"), myreader("ShelfCode"), _
                                                           New WarehouseShelfType(myreader("ShelfTypeId"), myreader("ShelfType"), myreader("Unit"), myreader("CostPerUnit"), Nothing), _
                                                           myreader("ShelfStatus"), Nothing, 0, Nothing), _
                                        New shippingagent(0, myreader("SupplierName"), "", "", "", "", "", "", ""), _
                                        myreader("Barcode"), _
                                        New warehouse(myreader("WarehouseID"), myreader("WarehouseName"), "", "", Nothing), _
                                        myreader("DateReceived"), _
                                        New User(0, myreader("ReceivedByName"), "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, _
                                        False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), _
                                        0, myreader.Item("PkgQtyLeft"), myreader.Item("NoOfLocationUnits"), 0, myreader.Item("PackageValue"), 0.00, 0.00, 0.00, 0, 0, 0, Nothing, "", 0)
                    ' Packages are appended in the row order the procedure chooses.
                    mypkgarraylist.Add(mypackage)
                End While
                myreader.Close()
                ' The list may be empty when the procedure returns no rows.
                Return mypkgarraylist
            End If
        Catch ex As Exception
            ' Any exception during connect, execution or mapping is shown and swallowed here.
            MsgBox(ex.Message)
        Finally
            If mycmd.Connection IsNot Nothing Then
                ' Closing happens only when Connection was assigned, that is, after connect()
                ' returned True.
                mycmd.Connection.Close()
            End If
            mycmd.Dispose()
        End Try
        ' Nothing signals a failed load, as opposed to an empty list.
        Return Nothing
    End Function


    ''' <summary>
    ''' Loads every package the selectpackagebyClientIDAll procedure returns for the value of
    ''' client.clientid at call time, so that value must be set first. Each returned package gets
    ''' its own new client object built from the row, separate from the client this instance holds.
    ''' </summary>
    Public Function selectpackagebyClientAllPkGs() As ArrayList
        Dim myreader As MySqlDataReader
        Dim mycmd As New MySqlCommand
        Dim mypackage As package
        Try
            If connect() Then
                With mycmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackagebyClientIDAll"
                    ' The ID is read once here and bound by the name pClientID. Changing
                    ' client.clientid after this line has no effect on the running query.
                    .Parameters.AddWithValue("pClientID", client.clientid)
                    myreader = .ExecuteReader
                End With

                Dim mypkgarraylist As New ArrayList
                While myreader.Read
                    ' Mapping matches selectpackagebyPackageID: no OceanMaster, the same four
                    ' DBNull substitutions, and placeholders for all unread slots.
                    mypackage = New package(myreader.Item("packageid"), _
                                        New norrarix(myreader.Item("norrarixid"), _
                                                       Nothing, "", Nothing, _
                                                       myreader.Item("HouseBillOfLading"), 0.00D, 0.00D, "", "", Nothing, Nothing, _
                                                       False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, _
                                                       "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, _
                                                       "", "", "", Nothing, "", "", "", "", "", Nothing), _
                                        New client(myreader.Item("clientid"), myreader.Item("clientname"), _
                                                   myreader.Item("clientaddress"), myreader.Item("clientcity"), "", _
                                                   myreader.Item("clientemail"), myreader.Item("clientphone"), myreader.Item("clientcountry"), "", "", 0.00, 1, "", Nothing, "", 0.00, _
                                                   False, "", "", Nothing, 0.00), myreader.Item("description"), _
                                        IIf(myreader.Item("packagetype") Is DBNull.Value, "", myreader.Item("packagetype")), _
                                        myreader.Item("placeofdelivery"), _
                                        IIf(myreader.Item("NoOfPkgs") Is DBNull.Value, 0, myreader.Item("NoOfPkgs")), _
                                        myreader.Item("placeofreceipt"), _
                                        myreader.Item("packagestatus"), _
                                        IIf(myreader.Item("packageweight") Is DBNull.Value, 0.00, myreader.Item("packageweight")), "", Nothing, _
                                        IIf(myreader.Item("Category") Is DBNull.Value, "", myreader.Item("Category")), _
                                        Nothing, Nothing, Nothing, Nothing, Nothing, myreader.Item("NoOfItemsInPkg"), _
                                        myreader.Item("SerialNo"), _
                                        New warehouseshelf(myreader("ShelfID"), myreader("ShelfCode"), _
                                                           New WarehouseShelfType(myreader("ShelfTypeId"), myreader("ShelfType"), myreader("Unit"), myreader("CostPerUnit"), Nothing), _
                                                           myreader("ShelfStatus"), Nothing, 0, Nothing), _
                                        New shippingagent(0, myreader("SupplierName"), "", "", "", "", "", "", ""), _
                                        myreader("Barcode"), _
                                        New warehouse(myreader("WarehouseID"), myreader("WarehouseName"), "", "", Nothing), _
                                        myreader("DateReceived"), _
                                        New User(0, myreader("ReceivedByName"), "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, _
                                        False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), _
                                        0, myreader.Item("PkgQtyLeft"), myreader.Item("NoOfLocationUnits"), 0, myreader.Item("PackageValue"), 0.00, 0.00, 0.00, 0, 0, 0, Nothing, "", 0)
                    ' One package is added per returned row, including rows that repeat a package
                    ' ID.
                    mypkgarraylist.Add(mypackage)
                End While
                myreader.Close()
                ' The returned list is built fresh on each call and shares no objects with earlier
                ' results.
                Return mypkgarraylist
            End If
        Catch ex As Exception
            ' The message box appears during the call, so execution waits until the user dismisses
            ' it before Finally runs.
            MsgBox(ex.Message)
        Finally
            If mycmd.Connection IsNot Nothing Then
                mycmd.Connection.Close()
            End If
            ' The command is disposed whether the load succeeded, failed or never connected.
            mycmd.Dispose()
        End Try
        ' Reached when connect() returned False or an exception was caught.
        Return Nothing
    End Function


End Class
