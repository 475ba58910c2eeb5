' Saves, deletes and lists warehouse packages through MySQL stored procedures. Every method calls
' connect(), runs one procedure on the shared connection _cn, and closes that connection in
' Finally, so each call reconnects. Both list queries share selectpackagerows, which turns each
' result row into a package with its house, client, shelf, supplier and warehouse. The port call
' methods work as a pair: selectPortCallDischargebyhouseInvoice loads Shortages into each package,
' and editPortCallInvoice writes that value back against an invoice.
Imports MySql.Data.MySqlClient
Imports System.Globalization
''' <summary>
''' The warehouse members of package that the forms call (edit, delete, receipt number, lists by
''' house and by ex-warehousing date, port call discharges of a house, delivery notes).
''' </summary>
Partial Public Class package

    ''' <summary>
    ''' Saves the fields of package packageid, the same set addpackage sends plus the status.
    ''' Returns False and shows the error when the call fails.
    ''' </summary>
    Public Function editpackage() As Boolean
        ' The en-US TextInfo is used only to title-case placeofreceipt: "new town" is saved as
        ' "New Town", while words already in capitals are kept as they are.
        Dim ti As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim mySQLCommand As New MySqlCommand
        Try
            If connect() Then
                With mySQLCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editpackage"
                    .Parameters.AddWithValue("ppackageid", Me.packageid)
                    ' norrarix and client are read without a Nothing check. If either is Nothing,
                    ' the exception is caught below, shown, and the method returns False.
                    .Parameters.AddWithValue("pnorrarixid", Me.norrarix.norrarixid)
                    .Parameters.AddWithValue("pcategory", Me.itemcategory)
                    .Parameters.AddWithValue("pclientid", Me.client.clientid)
                    .Parameters.AddWithValue("pdescription", Me.description)
                    .Parameters.AddWithValue("ppackagetype", Me.packagetype)
                    .Parameters.AddWithValue("pplaceofdelivery", Me.placeofdelivery)
                    .Parameters.AddWithValue("pplaceofreceipt", ti.ToTitleCase(Me.placeofreceipt))
                    .Parameters.AddWithValue("ppackagestatus", Me.packagestatus)
                    .Parameters.AddWithValue("pweight", Me._weight)
                    .Parameters.AddWithValue("pNoOfPkgs", Me.NoOfPkgs)
                    .Parameters.AddWithValue("pSerialNo", Me.SerialNumber)
                    ' An unset shelf, warehouse or supplier is sent as id 0 instead of failing, so
                    ' the procedure has to accept 0 as "none".
                    .Parameters.AddWithValue("pShelfID", If(Me.Shelf Is Nothing, 0, Me.Shelf.WarehouseshelfID))
                    .Parameters.AddWithValue("pWarehouseID", If(Me.MyWarehouse Is Nothing, 0, Me.MyWarehouse.warehouseid))
                    .Parameters.AddWithValue("pSupplierID", If(Me.supplier Is Nothing, 0, Me.supplier.shippingagentid))
                    .Parameters.AddWithValue("pDateReceived", Me.DateReceived)
                    .Parameters.AddWithValue("pNoOfLocations", Me.NoOfLocations)
                    .Parameters.AddWithValue("pValue", Me.PackageValue)
                    .ExecuteNonQuery()
                    ' Returning inside Try still runs Finally, so the connection is closed on
                    ' success too.
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' This closes _cn itself, not a private copy, so a caller can't reuse the connection
            ' after this method without calling connect() again.
            If mySQLCommand.Connection IsNot Nothing Then mySQLCommand.Connection.Close()
            mySQLCommand.Dispose()
        End Try
        ' Reached only when connect() fails, and then no message is shown.
        Return False
    End Function

    ''' <summary>
    ''' Deletes package packageid. Returns 1 on success and 0 on failure.
    ''' </summary>
    Public Function deletepackage() As Integer
        Dim mySQLCommand As New MySqlCommand
        Try
            If connect() Then
                With mySQLCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletepackage"
                    .Parameters.AddWithValue("ppackageid", Me.packageid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As MySqlException
            ' MySQL error 1451 means a foreign key still references the row, so the package is in
            ' use elsewhere. Any other database error shows its own text.
            If ex.Number = 1451 Then
                MsgBox("Package in use", MsgBoxStyle.Critical, "Cannot delete")
            Else
                MsgBox(ex.Message)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mySQLCommand.Connection IsNot Nothing Then mySQLCommand.Connection.Close()
            mySQLCommand.Dispose()
        End Try
        ' Reached after any caught error or a failed connect(), so 0 doesn't tell those cases
        ' apart.
        Return 0
    End Function

    ''' <summary>
    ''' The next warehouse receipt (package serial) number, or "" when it cannot be read.
    ''' </summary>
    Public Function selectWarehouseReceipt() As String
        Dim mySQLCommand As New MySqlCommand
        Try
            If connect() Then
                With mySQLCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectWarehouseReceipt"
                    Dim result As Object = .ExecuteScalar()
                    ' ExecuteScalar gives Nothing when the procedure returns no row and DBNull
                    ' when the value is NULL. Both become "", the same as the failure result.
                    If result Is Nothing OrElse result Is DBNull.Value Then Return ""
                    Return CStr(result)
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mySQLCommand.Connection IsNot Nothing Then mySQLCommand.Connection.Close()
            mySQLCommand.Dispose()
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' The packages of house houseid, in the row shape of selectpackagebyHouseBL. Nothing on
    ''' failure.
    ''' </summary>
    Public Function selectpackagebyhouseid(ByVal houseid As Integer) As ArrayList
        Return selectpackagerows("selectpackagebyhouseid", New MySqlParameter("pnorrarixid", houseid))
    End Function

    ''' <summary>
    ''' The packages taken out of the warehouse between datefrom and dateto, in the row shape of
    ''' selectpackagebyHouseBL. Nothing on failure.
    ''' </summary>
    Public Function selectExWHItems(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList
        Return selectpackagerows("selectExWHItems", New MySqlParameter("pdatefrom", datefrom), New MySqlParameter("pdateto", dateto))
    End Function

    ''' <summary>
    ''' Sends the parameters as given, so their names must match those of the procedure. Errors are
    ''' swallowed without a message. The result is Nothing on error or a failed connect(), an empty
    ''' list when there are no rows, and otherwise one package per row.
    ''' </summary>
    Private Function selectpackagerows(ByVal procedure As String, ByVal ParamArray parameters() As MySqlParameter) As ArrayList
        Dim myReader As MySqlDataReader
        Dim myCommand As New MySqlCommand
        Try
            If connect() Then
                With myCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = procedure
                    .Parameters.AddRange(parameters)
                    myReader = .ExecuteReader
                    Dim packages As New ArrayList
                    While myReader.Read
                        ' The package constructor is called positionally, so each argument's place
                        ' decides which field it fills. Only packagetype, NoOfPkgs, packageweight
                        ' and Category are guarded against DBNull, becoming "" or 0. The supplier
                        ' gets id 0 with just its name, and the house gets its ocean master id and
                        ' bill of lading.
                        packages.Add(New package(myReader("packageid"), New norrarix(myReader("norrarixid"), Nothing, "", New OceanMaster With {.oceanmasterid = myReader("oceanmasterid"), .billoflading = myReader("BillOfLading")}, myReader("HouseBillOfLading"), pcontainerStatus:=myReader("ContainerStatus")), New client(myReader("clientid"), myReader("clientname")), myReader("description"), IIf(myReader("packagetype") Is DBNull.Value, "", myReader("packagetype")), myReader("placeofdelivery"), IIf(myReader("NoOfPkgs") Is DBNull.Value, 0, myReader("NoOfPkgs")), myReader("placeofreceipt"), myReader("packagestatus"), IIf(myReader("packageweight") Is DBNull.Value, 0.0, myReader("packageweight")), "", Nothing, IIf(myReader("Category") Is DBNull.Value, "", myReader("Category")), Nothing, Nothing, Nothing, Nothing, Nothing, myReader("NoOfItemsInPkg"), myReader("SerialNo"), New warehouseshelf(myReader("ShelfID"), myReader("ShelfCode")), New shippingagent(0, myReader("SupplierName")), Nothing, New warehouse(myReader("WarehouseID"), myReader("WarehouseName")), CDate(myReader("DateReceived")), Nothing, 0, myReader("PkgQtyLeft"), myReader("NoOfLocationUnits"), 0, myReader("PackageValue")))
                    End While
                    ' The reader is closed before returning, and the Finally block then closes the
                    ' connection.
                    myReader.Close()
                    Return packages
                End With
            End If
        Catch ex As Exception
        Finally
            If myCommand.Connection IsNot Nothing Then myCommand.Connection.Close()
            myCommand.Dispose()
        End Try
        ' An error while reading any row drops every row already read.
        Return Nothing
    End Function

    ''' <summary>
    ''' The port call discharges of house houseid not yet invoiced: each package carries its port
    ''' call, the declared and discharged tonnage and quantity, and the shortages.
    ''' </summary>
    Public Function selectPortCallDischargebyhouseInvoice(ByVal houseid As Integer) As ArrayList
        Dim myReader As MySqlDataReader
        Dim myCommand As New MySqlCommand
        ' The list exists before Try, so on an error the rows read so far are still returned. A
        ' failed connect() or error before reading gives an empty list, never Nothing.
        Dim packages As New ArrayList
        Try
            If connect() Then
                With myCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPortCallDischargebyhouseInvoice"
                    .Parameters.AddWithValue("pnorrarixid", houseid)
                    myReader = .ExecuteReader
                    While myReader.Read
                        ' The house is built from houseid alone. Only the package id and
                        ' description come from the row here; the fields set below come from the
                        ' other columns.
                        Dim p As New package(myReader("packageid"), New norrarix(houseid), Nothing, myReader("description"))
                        p.Portcall = New portcall(myReader("PortCallID"), pPortCallNumber:=myReader("PortCallNumber"))
                        p.TonnageDeclared = myReader("TonnageDeclared")
                        p.TonnageDischarged = myReader("TonnageDischarged")
                        p.TonnageDifference = myReader("TonnageDifference")
                        p.QuantityDeclared = myReader("QuantityDeclared")
                        p.QuantityDischarged = myReader("QuantityDischarged")
                        p.QuantityDifference = myReader("QuantityDifference")
                        ' Shortages is the value editPortCallInvoice later sends, so a caller can
                        ' change it on the package between the two calls.
                        p.Shortages = myReader("Shortages")
                        packages.Add(p)
                    End While
                    myReader.Close()
                End With
            End If
        Catch ex As Exception
        Finally
            If myCommand.Connection IsNot Nothing Then myCommand.Connection.Close()
            myCommand.Dispose()
        End Try
        Return packages
    End Function

    ''' <summary>
    ''' Records the shortages of this port call package on invoice invoiceid.
    ''' </summary>
    Public Function editPortCallInvoice(ByVal invoiceid As Integer) As Boolean
        Dim mySQLCommand As New MySqlCommand
        Try
            If connect() Then
                With mySQLCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editPortCallInvoice"
                    .Parameters.AddWithValue("ppackageid", Me.packageid)
                    .Parameters.AddWithValue("pinvoiceid", invoiceid)
                    ' Shortages is taken from this instance, so it must be set first, normally by
                    ' loading the package through selectPortCallDischargebyhouseInvoice.
                    .Parameters.AddWithValue("pShortages", Me.Shortages)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mySQLCommand.Connection IsNot Nothing Then mySQLCommand.Connection.Close()
            mySQLCommand.Dispose()
        End Try
        ' False covers both a caught error, which shows its message, and a failed connect(), which
        ' shows nothing.
        Return False
    End Function

    ''' <summary>
    ''' The delivery notes of package pkgid, one line per note (see selectdeliverynotebypkgid).
    ''' </summary>
    Public Function deliverynotes(ByVal pkgid As Integer) As String
        Dim notes As ArrayList = selectdeliverynotebypkgid(pkgid)
        ' When the lookup returns Nothing the result is "", the same as for a package with no
        ' notes.
        If notes Is Nothing Then Return ""
        Dim text As New System.Text.StringBuilder
        For Each n As package In notes
            ' Each line holds the abbreviated day name, two-digit day, abbreviated month and
            ' four-digit year in the current culture, then the comment. AppendLine leaves a
            ' newline after the last note as well.
            text.AppendLine(n.deliverydate.ToString("ddd, dd MMM yyyy") & ": " & n.deliverycomment)
        Next
        Return text.ToString
    End Function
End Class
