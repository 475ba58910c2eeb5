' Loads lists of package records from MySQL stored procedures, keyed by a house bill of lading, by
' the clientid of this instance's client, or by the norrarixid of this instance's norrarix. Every
' method follows the same path: connect() opens the shared _cn connection, and a stored-procedure
' command binds one named parameter. Each result row is then mapped into a new package with nested
' norrarix, client, warehouseshelf, shippingagent, warehouse and User objects, and the list is
' returned. The Finally block closes _cn after each call, so connect() must open it again before
' the next query. When connect() fails or any step throws, the exception is swallowed and the
' caller gets Nothing instead of a list.
Imports MySql.Data.MySqlClient
Partial Public Class package

    ''' <summary>
    ''' Passes bL to selectpackagebyHouseBL as pbilloflading and returns one package per row. Unlike
    ''' the other three methods, the norrarix built here gets Nothing for its OceanMaster, so the
    ''' mapping reads no cepsrotation, BoxFileNo or DeclarationNumber columns.
    ''' </summary>
    Public Function selectpackagebyHouseBL(bL As String) As ArrayList
        Dim myReader As MySqlDataReader
        Dim myCommand As New MySqlCommand

        ' The Catch is empty, so any exception, including a cast failure on a single row, throws
        ' away the rows already read; the function then ends without a Return and yields Nothing.
        Try
            ' If connect() returns False the whole With block is skipped, myCommand.Connection
            ' stays Nothing, and the Finally only disposes the command before Nothing is returned.
            If connect() Then
                With myCommand
                    ' _cn is the connection field shared by the class; the Finally closes it
                    ' through myCommand.Connection.
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackagebyHouseBL"
                    .Parameters.AddWithValue("pbilloflading", bL)
                    ' The open reader occupies _cn until it is closed, so no other command can run
                    ' on this connection inside the loop.
                    myReader = .ExecuteReader
                    Dim packages As New ArrayList
                    ' For an empty result Read returns False at once, so the caller gets an empty
                    ' list rather than Nothing.
                    While myReader.Read
                        ' Each row builds fresh nested objects, so two packages of the same client
                        ' hold separate client instances, not a shared one.
                        Dim package As package
                        ' Only four columns are guarded against DBNull: packagetype and Category
                        ' become "", NoOfPkgs becomes 0 and packageweight 0.0, so a row with a
                        ' NULL weight yields a package weighing 0.0. CDate on DateReceived and
                        ' CStr on ReceivedByName throw on DBNull, which ends the method with
                        ' Nothing. CDate(Nothing) passes the default Date value. Here CostPerUnit
                        ' is forced to Decimal and Barcode cast to a Byte array.
                        package = New package(myReader("packageid"), New norrarix(myReader("norrarixid"), Nothing, "", Nothing, myReader("HouseBillOfLading"), 0, 0, "", "", Nothing, CDate(Nothing), False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, CDate(Nothing), CDate(Nothing), Nothing, "PREPAID", Nothing, Nothing, CDate(Nothing), "", "", "", Nothing, "", "", "", "", "", Nothing), New client(myReader("clientid"), myReader("clientname"), myReader("clientaddress"), myReader("clientcity"), "", myReader("clientemail"), myReader("clientphone"), myReader("clientcountry"), "", "", 0, 1, "", Nothing, "", 0, CBool(0), "", "", Nothing, 0), myReader("description"), IIf(myReader("packagetype") Is DBNull.Value, "", myReader("packagetype")), myReader("placeofdelivery"), IIf(myReader("NoOfPkgs") Is DBNull.Value, 0, myReader("NoOfPkgs")), myReader("placeofreceipt"), myReader("packagestatus"), IIf(myReader("packageweight") Is DBNull.Value, 0.0, myReader("packageweight")), "", CDate(Nothing), IIf(myReader("Category") Is DBNull.Value, "", myReader("Category")), Nothing, Nothing, Nothing, Nothing, Nothing, myReader("NoOfItemsInPkg"), myReader("SerialNo"), New warehouseshelf(myReader("ShelfID"), myReader("ShelfCode"), New WarehouseShelfType(myReader("ShelfTypeId"), myReader("ShelfType"), myReader("Unit"), CDec(myReader("CostPerUnit")), Nothing), myReader("ShelfStatus"), Nothing, 0, Nothing), New shippingagent(0, myReader("SupplierName"), "", "", "", "", "", "", ""), CType(myReader("Barcode"), Byte()), New warehouse(myReader("WarehouseID"), myReader("WarehouseName"), "", "", Nothing), CDate(myReader("DateReceived")), New User(0, CStr(myReader("ReceivedByName")), "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), 0, myReader("PkgQtyLeft"), myReader("NoOfLocationUnits"), 0, myReader("PackageValue"), 0, 0, 0, 0, 0, 0, Nothing, "", 0)
                        packages.Add(package)
                    End While
                    ' The reader is closed before Return; the Finally still runs after the Return
                    ' and closes the connection.
                    myReader.Close()
                    Return packages
                End With
            End If
        Catch ex As Exception
        Finally
            ' Runs on every exit, including the Return inside Try, so each call leaves _cn closed.
            If myCommand.Connection IsNot Nothing Then myCommand.Connection.Close()
            myCommand.Dispose()
        End Try
    End Function


    ''' <summary>
    ''' Queries selectpackagebyClientID with Me.client.clientid, so client must be assigned on this
    ''' instance first; if it is Nothing, the NullReferenceException is swallowed and the method
    ''' returns Nothing. Rows map as in selectpackagebyHouseBL, except that each norrarix carries an
    ''' OceanMaster filled from cepsrotation, BoxFileNo and DeclarationNumber, with "Expected" and 7
    ''' as fixed arguments.
    ''' </summary>
    Public Function selectpackagebyClient() As ArrayList
        Dim myReader As MySqlDataReader
        Dim myCommand As New MySqlCommand

        Try
            If connect() Then
                With myCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackagebyClientID"
                    .Parameters.AddWithValue("pClientID", Me.client.clientid)
                    myReader = .ExecuteReader
                    ' Starts empty for each call, so a result with no rows returns an empty list.
                    Dim packages As New ArrayList
                    Dim package As package

                    While myReader.Read

                        ' The User gets id 0 and only ReceivedByName, and the shippingagent gets
                        ' id 0 and SupplierName. All other arguments, including the long run of
                        ' Boolean flags, are the same literals for every row. CostPerUnit and
                        ' Barcode are passed without CDec or CType, relying on implicit conversion
                        ' to the constructor parameter types.
                        package = New LansaVex.package(myReader("packageid"), New norrarix(myReader("norrarixid"), Nothing, "", New OceanMaster(0, CDate(Nothing), "", 0, "", "", CDate(Nothing), Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, CDate(Nothing), "", "", Nothing, myReader("cepsrotation"), Nothing, Nothing, CDate(Nothing), "", "", myReader("BoxFileNo"), Nothing, myReader("DeclarationNumber"), "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), myReader("HouseBillOfLading"), 0, 0, "", "", Nothing, CDate(Nothing), False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, CDate(Nothing), CDate(Nothing), Nothing, "PREPAID", Nothing, Nothing, CDate(Nothing), "", "", "", Nothing, "", "", "", "", "", Nothing), New client(myReader("clientid"), myReader("clientname"), myReader("clientaddress"), myReader("clientcity"), "", myReader("clientemail"), myReader("clientphone"), myReader("clientcountry"), "", "", 0, 1, "", Nothing, "", 0, CBool(0), "", "", Nothing, 0), myReader("description"), IIf(myReader("packagetype") Is DBNull.Value, "", myReader("packagetype")), myReader("placeofdelivery"), IIf(myReader("NoOfPkgs") Is DBNull.Value, 0, myReader("NoOfPkgs")), myReader("placeofreceipt"), myReader("packagestatus"), IIf(myReader("packageweight") Is DBNull.Value, 0.0, myReader("packageweight")), "", CDate(Nothing), IIf(myReader("Category") Is DBNull.Value, "", myReader("Category")), Nothing, Nothing, Nothing, Nothing, Nothing, myReader("NoOfItemsInPkg"), myReader("SerialNo"), New warehouseshelf(myReader("ShelfID"), myReader("ShelfCode"), New WarehouseShelfType(myReader("ShelfTypeId"), myReader("ShelfType"), myReader("Unit"), myReader("CostPerUnit"), Nothing), myReader("ShelfStatus"), Nothing, 0, Nothing), New shippingagent(0, myReader("SupplierName"), "", "", "", "", "", "", ""), myReader("Barcode"), New warehouse(myReader("WarehouseID"), myReader("WarehouseName"), "", "", Nothing), CDate(myReader("DateReceived")), New User(0, CStr(myReader("ReceivedByName")), "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), 0, myReader("PkgQtyLeft"), myReader("NoOfLocationUnits"), 0, myReader("PackageValue"), 0, 0, 0, 0, 0, 0, Nothing, "", 0)

                        packages.Add(package)
                    End While
                    ' Closing the reader here comes before the Finally closes the connection.
                    myReader.Close()
                    Return packages
                End With
            End If
        Catch ex As Exception
        Finally
            If myCommand.Connection IsNot Nothing Then myCommand.Connection.Close()
            myCommand.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Same as selectpackagebyClient, including the Me.client requirement and the row mapping,
    ''' except that it calls selectpackagebyClientIDEXWH, so any difference in which rows come back
    ''' lies in that procedure.
    ''' </summary>
    Public Function selectpackagebyClientExWH() As ArrayList
        Dim myReader As MySqlDataReader
        Dim myCommand As New MySqlCommand

        Try
            If connect() Then
                With myCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackagebyClientIDEXWH"
                    ' The same pClientID name as in selectpackagebyClient, so both procedures must
                    ' declare it identically.
                    .Parameters.AddWithValue("pClientID", Me.client.clientid)
                    myReader = .ExecuteReader
                    Dim packages As New ArrayList
                    Dim package As package

                    While myReader.Read

                        ' This mapping expression is repeated verbatim in selectpackagebyClient
                        ' and selectpackagebyNorrarixExWH, so a change to the package constructor
                        ' or to the column set has to be made in every copy.
                        package = New LansaVex.package(myReader("packageid"), New norrarix(myReader("norrarixid"), Nothing, "", New OceanMaster(0, CDate(Nothing), "", 0, "", "", CDate(Nothing), Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, CDate(Nothing), "", "", Nothing, myReader("cepsrotation"), Nothing, Nothing, CDate(Nothing), "", "", myReader("BoxFileNo"), Nothing, myReader("DeclarationNumber"), "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), myReader("HouseBillOfLading"), 0, 0, "", "", Nothing, CDate(Nothing), False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, CDate(Nothing), CDate(Nothing), Nothing, "PREPAID", Nothing, Nothing, CDate(Nothing), "", "", "", Nothing, "", "", "", "", "", Nothing), New client(myReader("clientid"), myReader("clientname"), myReader("clientaddress"), myReader("clientcity"), "", myReader("clientemail"), myReader("clientphone"), myReader("clientcountry"), "", "", 0, 1, "", Nothing, "", 0, CBool(0), "", "", Nothing, 0), myReader("description"), IIf(myReader("packagetype") Is DBNull.Value, "", myReader("packagetype")), myReader("placeofdelivery"), IIf(myReader("NoOfPkgs") Is DBNull.Value, 0, myReader("NoOfPkgs")), myReader("placeofreceipt"), myReader("packagestatus"), IIf(myReader("packageweight") Is DBNull.Value, 0.0, myReader("packageweight")), "", CDate(Nothing), IIf(myReader("Category") Is DBNull.Value, "", myReader("Category")), Nothing, Nothing, Nothing, Nothing, Nothing, myReader("NoOfItemsInPkg"), myReader("SerialNo"), New warehouseshelf(myReader("ShelfID"), myReader("ShelfCode"), New WarehouseShelfType(myReader("ShelfTypeId"), myReader("ShelfType"), myReader("Unit"), myReader("CostPerUnit"), Nothing), myReader("ShelfStatus"), Nothing, 0, Nothing), New shippingagent(0, myReader("SupplierName"), "", "", "", "", "", "", ""), myReader("Barcode"), New warehouse(myReader("WarehouseID"), myReader("WarehouseName"), "", "", Nothing), CDate(myReader("DateReceived")), New User(0, CStr(myReader("ReceivedByName")), "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), 0, myReader("PkgQtyLeft"), myReader("NoOfLocationUnits"), 0, myReader("PackageValue"), 0, 0, 0, 0, 0, 0, Nothing, "", 0)

                        packages.Add(package)
                    End While
                    myReader.Close()
                    Return packages
                End With
            End If
        Catch ex As Exception
        Finally
            ' As in the other methods, this closes the shared _cn after the list has been
            ' returned.
            If myCommand.Connection IsNot Nothing Then myCommand.Connection.Close()
            myCommand.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Reads the packages of Me.norrarix through its norrarixid, so norrarix has to be set on
    ''' this instance first. It returns Nothing on failure and an empty list when nothing matches.
    ''' </summary>
    Public Function selectpackagebyNorrarixExWH() As ArrayList
        Dim myReader As MySqlDataReader
        Dim myCommand As New MySqlCommand


        Try
            ' If Me.norrarix is Nothing, reading norrarixid throws before ExecuteReader and ends
            ' up in the same empty Catch.
            If connect() Then
                With myCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackagebyNorrarixIDEXWH"
                    ' The parameter name has to match the procedure's pNorrarixID, since binding
                    ' is by name.
                    .Parameters.AddWithValue("pNorrarixID", Me.norrarix.norrarixid)
                    myReader = .ExecuteReader
                    Dim packages As New ArrayList
                    Dim package As package

                    While myReader.Read

                        ' The nested norrarix is a new object built from the row's columns, not
                        ' Me.norrarix, so it lacks whatever else Me.norrarix holds beyond those
                        ' columns.
                        package = New LansaVex.package(myReader("packageid"), New norrarix(myReader("norrarixid"), Nothing, "", New OceanMaster(0, CDate(Nothing), "", 0, "", "", CDate(Nothing), Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, CDate(Nothing), "", "", Nothing, myReader("cepsrotation"), Nothing, Nothing, CDate(Nothing), "", "", myReader("BoxFileNo"), Nothing, myReader("DeclarationNumber"), "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), myReader("HouseBillOfLading"), 0, 0, "", "", Nothing, CDate(Nothing), False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, CDate(Nothing), CDate(Nothing), Nothing, "PREPAID", Nothing, Nothing, CDate(Nothing), "", "", "", Nothing, "", "", "", "", "", Nothing), New client(myReader("clientid"), myReader("clientname"), myReader("clientaddress"), myReader("clientcity"), "", myReader("clientemail"), myReader("clientphone"), myReader("clientcountry"), "", "", 0, 1, "", Nothing, "", 0, CBool(0), "", "", Nothing, 0), myReader("description"), IIf(myReader("packagetype") Is DBNull.Value, "", myReader("packagetype")), myReader("placeofdelivery"), IIf(myReader("NoOfPkgs") Is DBNull.Value, 0, myReader("NoOfPkgs")), myReader("placeofreceipt"), myReader("packagestatus"), IIf(myReader("packageweight") Is DBNull.Value, 0.0, myReader("packageweight")), "", CDate(Nothing), IIf(myReader("Category") Is DBNull.Value, "", myReader("Category")), Nothing, Nothing, Nothing, Nothing, Nothing, myReader("NoOfItemsInPkg"), myReader("SerialNo"), New warehouseshelf(myReader("ShelfID"), myReader("ShelfCode"), New WarehouseShelfType(myReader("ShelfTypeId"), myReader("ShelfType"), myReader("Unit"), myReader("CostPerUnit"), Nothing), myReader("ShelfStatus"), Nothing, 0, Nothing), New shippingagent(0, myReader("SupplierName"), "", "", "", "", "", "", ""), myReader("Barcode"), New warehouse(myReader("WarehouseID"), myReader("WarehouseName"), "", "", Nothing), CDate(myReader("DateReceived")), New User(0, CStr(myReader("ReceivedByName")), "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), 0, myReader("PkgQtyLeft"), myReader("NoOfLocationUnits"), 0, myReader("PackageValue"), 0, 0, 0, 0, 0, 0, Nothing, "", 0)

                        packages.Add(package)
                    End While
                    ' The reader is closed before Return so the Finally can then close _cn.
                    myReader.Close()
                    Return packages
                End With
            End If
        Catch ex As Exception
        Finally
            If myCommand.Connection IsNot Nothing Then myCommand.Connection.Close()
            myCommand.Dispose()
        End Try
    End Function

End Class
