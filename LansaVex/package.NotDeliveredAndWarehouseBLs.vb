' Each of the three functions loads packages by calling a MySQL stored procedure on the class's
' shared connection _cn, then builds one package from every result row, with its house bill,
' master bill, ports, agents, client and related objects created inline. All three follow the same
' sequence: call connect(), bind the command to _cn, open a reader, fill an ArrayList, close the
' reader and return the list, while Finally closes the connection and disposes the command. A
' failure anywhere yields Nothing instead of a list. selectWarehouseBLs alone takes a parameter,
' the clientid of the Me.client already set on the instance, and the two warehouse functions share
' one row mapping.
Imports MySql.Data.MySqlClient
Imports Microsoft.VisualBasic.DateAndTime
Partial Public Class package

    ''' <summary>
    ''' Runs BillOfLadingSummariesNotDelivered with no parameters and returns one package per row.
    ''' An empty result gives an empty ArrayList. Nothing means connect() returned False or an
    ''' exception was swallowed, so callers must tell these two cases apart.
    ''' </summary>
    Public Function selectClientPackagesNotDelivered() As ArrayList
        ' Declared before Try but assigned only inside the connected branch, so when connect()
        ' returns False no reader is ever created.
        Dim _DR As MySqlDataReader
        ' Created outside Try so that Finally can reach it on every path. When connect() fails,
        ' Connection is still Nothing, the Close in Finally is skipped and only Dispose runs.
        Dim _cmd As New MySqlCommand
        ' The Catch below has an empty body, so any exception raised in this block is dropped
        ' without a message, including one from a row constructor, and Finally still runs.
        Try
            ' The whole body depends on connect() returning True. With False, control leaves the
            ' If, passes through Finally and ends at Return Nothing.
            If connect() = True Then
                With _cmd
                    ' Binding the command to _cn is what gives Finally a connection to close. It
                    ' also means this function and the other fetches all work on the same
                    ' connection object.
                    .Connection = _cn
                    ' With StoredProcedure, CommandText is sent as a procedure name, not as SQL
                    ' text, so renaming the procedure on the server needs the matching change
                    ' here.
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "BillOfLadingSummariesNotDelivered"
                    ' A server error, such as a missing procedure, is thrown here and caught
                    ' below, so the caller sees Nothing and gets no message.
                    _DR = .ExecuteReader
                    ' The list exists only once the reader is open, so a procedure that returns no
                    ' rows gives back this empty list, not Nothing.
                    Dim res As New ArrayList
                    ' Item looks columns up by name, so a renamed or missing column throws on the
                    ' first row, and the whole call returns Nothing after discarding rows already
                    ' built. Only Status, containertype, rotationdate, packagetype, NoOfPkgs and
                    ' Category are checked for DBNull. For example, a NULL rotationdate becomes
                    ' today's date at midnight through Now.Date, and a NULL Status becomes a
                    ' single space. Any other NULL column is handed to its constructor as
                    ' DBNull.Value.
                    While _DR.Read
                        ' Each row becomes one package with its house bill, master bill, ports,
                        ' agents and client nested inside. Only the columns named here are read.
                        ' Every other argument is a fixed placeholder (0, "", Nothing,
                        ' Date.MinValue), and literals such as 12, 7 and "PREPAID" are the same
                        ' for every row. Agents, shipping line, vessel, terminals and master user
                        ' get id 0 and a name only, because their id columns are not read.
                        Dim bl As New package(_DR.Item("packageid"), _
                                              New norrarix(_DR.Item("norrarixid"), _
                                                             Nothing, _
                                                             "", _
                                                             New OceanMaster(_DR.Item("OceanMasterId"), _
                                                                             _DR.Item("ETA"), _
                                                                             _DR.Item("Voyage"), _
                                                                             _DR.Item("NoOfUnits"), _
                                                                             _DR.Item("BillOfLading"), _
                                                                             _DR.Item("BookingNumber"), _
                                                                             _DR.Item("SailingDate"), _
                                                                             New port(_DR.Item("loadingportid"), _DR.Item("loadingport"), "", "", ""), _
                                                                             New port(_DR.Item("PortOfDischargeId"), _DR.Item("dischargeport"), "", "", ""), _
                                                                             New shippingline(0, _DR.Item("ShippinglineName"), "", "", "", "", "", "", "", "", Nothing, 12, 0), _
                                                                             New shippingagent(0, _DR.Item("destshipsagname"), "", "", "", "", "", "", ""), _
                                                                             _DR.Item("GrossWeight"), _
                                                                             _DR.Item("volume"), _
                                                                             New shippingagent(0, _DR.Item("Shipper"), "", "", "", "", "", "", ""), _
                                                                             New shippingagent(0, _DR.Item("dshippingagentname"), "", "", "", "", "", "", ""), _
                                                                              IIf(_DR.Item("Status") Is DBNull.Value, " ", _DR.Item("Status")), _
                                                                             New terminal(0, _DR.Item("loadingterminalName"), Nothing, ""), _
                                                                             New vessel(0, _DR.Item("vesselName"), Nothing, "", "", "", "", ""), _
                                                                             _DR.Item("ContainerNumber"), _
                                                                             New User(0, _DR.Item("masteruser"), "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), _
                                                                             _DR.Item("masterStamp"), _
                                                                             _DR.Item("Direction"), _
                                                                             _DR.Item("sealnumber"), _
                                                                             New containertype(0, _DR.Item("containertypename"), "", IIf(_DR.Item("containertype") Is DBNull.Value, "", _DR.Item("containertype"))), _
                                                                             _DR.Item("cepsrotation"), _
                                                                             Nothing, _
                                                                             New terminal(0, _DR.Item("dischargeterminalname"), Nothing, ""), _
                                                                             IIf(_DR.Item("rotationdate") Is DBNull.Value, Now.Date, _DR.Item("rotationdate")), _
                                                                             _DR.Item("jobNumber"), _
                                                                             _DR.Item("JobType"), _
                                                                             _DR.Item("BoxFileNo"), _
                                                                             Nothing, _
                                                                             _DR.Item("DeclarationNumber"), _
                                                                             _DR.Item("ContainerMix"), _
                                                                             0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), _
                                                             _DR.Item("HouseBillOfLading"), _
                                                             0, 0, "", _DR.Item("TrackingStatus"), Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, _DR.Item("TotalPkgs"), _
                                                             0, 0, 0, _DR.Item("ApprovedPermits"), _DR.Item("SupplierInvoice"), _DR.Item("UCR"), _
                                                             "", _DR.Item("Critical"), Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing), _
                                              New client(_DR.Item("clientid"), _DR.Item("clientname"), _DR.Item("clientaddress"), _DR.Item("clientcity"), "", _DR.Item("clientemail"), _DR.Item("clientphone"), "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Date.MinValue, 0), _
                                              _DR.Item("description"), _
                                              IIf(_DR.Item("packagetype") Is DBNull.Value, "", _DR.Item("packagetype")), "", IIf(_DR.Item("NoOfPkgs") Is DBNull.Value, 0, _DR.Item("NoOfPkgs")), "", "", 0, "", Date.MinValue, IIf(_DR.Item("Category") Is DBNull.Value, "", _DR.Item("Category")), _
                                              Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0, 0, 0, 0, 0, _
                                              0, 0, Nothing, "", 0)
                        ' Packages are appended in the order the reader returns them, so the list
                        ' keeps the procedure's row order. Nothing is de-duplicated, so two rows
                        ' with the same packageid give two packages.
                        res.Add(bl)
                    End While
                    ' Closing the reader before returning releases the connection, because
                    ' Connector/NET allows only one open reader per connection. The Finally block
                    ' still runs after Return res is evaluated.
                    _DR.Close()
                    Return res
                End With
            End If
        Catch ex As Exception
        Finally
            ' The shared connection is closed on every path where it was assigned, including the
            ' successful return. Each later fetch therefore depends on connect() being called again.
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            ' A new MySqlCommand is built on each call and disposed here, so a command is never
            ' reused between calls.
            _cmd.Dispose()
        End Try
        ' Reached only when connect() returns False or an exception was caught.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the warehouse packages for the client held in Me.client. Me.client must be set
    ''' before the call, because its clientid is read when the parameter is added.
    ''' </summary>
    Public Function selectWarehouseBLs() As ArrayList
        Dim _DR As MySqlDataReader
        Dim _cmd As New MySqlCommand
        ' As in the other functions, the Catch below swallows every exception, so a missing
        ' Me.client and a database error both end as Nothing.
        Try
            ' If Me.client is Nothing, reading its clientid for the parameter throws after
            ' connect() has succeeded. The exception is caught, Finally closes the connection
            ' because Connection was already set, and the function returns Nothing.
            If connect() = True Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Unlike selectClientPackagesNotDelivered, this procedure filters by one
                    ' parameter, so the command carries a clientid value along with the procedure
                    ' name.
                    .CommandText = "selectWarehouseBLs"
                    ' The parameter name must match the parameter declared by the
                    ' selectWarehouseBLs procedure.
                    .Parameters.AddWithValue("pClientID", Me.client.clientid)
                    ' Only the rows the procedure selects for the given clientid come back. Each
                    ' package's client is still built from the row's own client columns, not
                    ' copied from Me.client.
                    _DR = .ExecuteReader
                    Dim res As New ArrayList
                    ' Because rotationdate falls back to Now.Date, the same NULL row read on two
                    ' different days gives two different rotation dates. Status, containertype and
                    ' packagetype keep the same DBNull guards as the not-delivered mapping.
                    While _DR.Read
                        ' This mapping matches selectClientPackagesNotDelivered except in a few
                        ' places. TotalPkgs is fixed at 1, and ApprovedPermits, SupplierInvoice
                        ' and UCR are replaced by 0 and "". NoOfPkgs is 0 and Category is "".
                        ' Those columns are therefore never read from this result set.
                        Dim bl As New package(_DR.Item("packageid"), New norrarix(_DR.Item("norrarixid"), Nothing, "", New OceanMaster(_DR.Item("OceanMasterId"), _DR.Item("ETA"), _DR.Item("Voyage"), _DR.Item("NoOfUnits"), _DR.Item("BillOfLading"), _DR.Item("BookingNumber"), _DR.Item("SailingDate"), New port(_DR.Item("loadingportid"), _DR.Item("loadingport"), "", "", ""), New port(_DR.Item("PortOfDischargeId"), _DR.Item("dischargeport"), "", "", ""), New shippingline(0, _DR.Item("ShippinglineName"), "", "", "", "", "", "", "", "", Nothing, 12, 0), New shippingagent(0, _DR.Item("destshipsagname"), "", "", "", "", "", "", ""), _DR.Item("GrossWeight"), _DR.Item("volume"), New shippingagent(0, _DR.Item("Shipper"), "", "", "", "", "", "", ""), New shippingagent(0, _DR.Item("dshippingagentname"), "", "", "", "", "", "", ""), IIf(_DR.Item("Status") Is DBNull.Value, " ", _DR.Item("Status")), New terminal(0, _DR.Item("loadingterminalName"), Nothing, ""), New vessel(0, _DR.Item("vesselName"), Nothing, "", "", "", "", ""), _DR.Item("ContainerNumber"), New User(0, _DR.Item("masteruser"), "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), _DR.Item("masterStamp"), _DR.Item("Direction"), _DR.Item("sealnumber"), New containertype(0, _DR.Item("containertypename"), "", IIf(_DR.Item("containertype") Is DBNull.Value, "", _DR.Item("containertype"))), _DR.Item("cepsrotation"), Nothing, New terminal(0, _DR.Item("dischargeterminalname"), Nothing, ""), IIf(_DR.Item("rotationdate") Is DBNull.Value, Now.Date, _DR.Item("rotationdate")), _DR.Item("jobNumber"), _DR.Item("JobType"), _DR.Item("BoxFileNo"), Nothing, _DR.Item("DeclarationNumber"), _DR.Item("ContainerMix"), 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), _DR.Item("HouseBillOfLading"), 0, 0, "", _DR.Item("TrackingStatus"), Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, _
                                             0, 0, 0, 0, "", "", "", _DR.Item("Critical"), Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing), New client(_DR.Item("clientid"), _DR.Item("clientname"), _DR.Item("clientaddress"), _DR.Item("clientcity"), "", _DR.Item("clientemail"), _DR.Item("clientphone"), "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Date.MinValue, 0), _DR.Item("description"), IIf(_DR.Item("packagetype") Is DBNull.Value, "", _DR.Item("packagetype")), "", 0, "", "", 0, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0, 0, 0, 0, 0, _
                                             0, 0, Nothing, "", 0)
                        ' Each package is added before the next row is read, so an exception part
                        ' way through leaves a partly filled list that is never returned.
                        res.Add(bl)
                    End While
                    _DR.Close()
                    ' A new ArrayList is made on each call, so a caller that changes the returned
                    ' list does not affect later calls.
                    Return res
                End With
            End If
        Catch ex As Exception
        Finally
            ' Connection is assigned before the parameter is added, so this Close also runs when
            ' reading Me.client failed.
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            ' The next call builds a fresh command, so pClientID is never added to the same
            ' parameter collection twice.
            _cmd.Dispose()
        End Try
        ' Nothing here means failure, while an empty list means the client has no warehouse
        ' packages.
        Return Nothing
    End Function

    ''' <summary>
    ''' Same as selectWarehouseBLs but with no client filter, so every client's warehouse packages
    ''' are returned.
    ''' </summary>
    Public Function selectWarehouseAllBLs() As ArrayList
        Dim _DR As MySqlDataReader
        Dim _cmd As New MySqlCommand
        Try
            ' There is no dependence on Me.client here, so before any row is read only connect()
            ' and ExecuteReader can fail.
            If connect() = True Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' No parameter is added, so every row the procedure returns is included,
                    ' whichever client it belongs to.
                    .CommandText = "selectWarehouseAllBLs"
                    ' A server error here is caught like any other, so the result is Nothing, not
                    ' an empty list.
                    _DR = .ExecuteReader
                    Dim res As New ArrayList
                    ' Rows from different clients arrive in one list and are not grouped here. A
                    ' caller that needs per-client lists has to group them by the client object
                    ' built in each package.
                    While _DR.Read
                        ' Same row mapping as selectWarehouseBLs, so a column change made in one
                        ' must be made in both.
                        Dim bl As New package(_DR.Item("packageid"), New norrarix(_DR.Item("norrarixid"), Nothing, "", New OceanMaster(_DR.Item("OceanMasterId"), _DR.Item("ETA"), _DR.Item("Voyage"), _DR.Item("NoOfUnits"), _DR.Item("BillOfLading"), _DR.Item("BookingNumber"), _DR.Item("SailingDate"), New port(_DR.Item("loadingportid"), _DR.Item("loadingport"), "", "", ""), New port(_DR.Item("PortOfDischargeId"), _DR.Item("dischargeport"), "", "", ""), New shippingline(0, _DR.Item("ShippinglineName"), "", "", "", "", "", "", "", "", Nothing, 12, 0), New shippingagent(0, _DR.Item("destshipsagname"), "", "", "", "", "", "", ""), _DR.Item("GrossWeight"), _DR.Item("volume"), New shippingagent(0, _DR.Item("Shipper"), "", "", "", "", "", "", ""), New shippingagent(0, _DR.Item("dshippingagentname"), "", "", "", "", "", "", ""), IIf(_DR.Item("Status") Is DBNull.Value, " ", _DR.Item("Status")), New terminal(0, _DR.Item("loadingterminalName"), Nothing, ""), New vessel(0, _DR.Item("vesselName"), Nothing, "", "", "", "", ""), _DR.Item("ContainerNumber"), New User(0, _DR.Item("masteruser"), "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), _DR.Item("masterStamp"), _DR.Item("Direction"), _DR.Item("sealnumber"), New containertype(0, _DR.Item("containertypename"), "", IIf(_DR.Item("containertype") Is DBNull.Value, "", _DR.Item("containertype"))), _DR.Item("cepsrotation"), Nothing, New terminal(0, _DR.Item("dischargeterminalname"), Nothing, ""), IIf(_DR.Item("rotationdate") Is DBNull.Value, Now.Date, _DR.Item("rotationdate")), _DR.Item("jobNumber"), _DR.Item("JobType"), _DR.Item("BoxFileNo"), Nothing, _DR.Item("DeclarationNumber"), _DR.Item("ContainerMix"), 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), _DR.Item("HouseBillOfLading"), 0, 0, "", _DR.Item("TrackingStatus"), Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, _
                                             0, 0, 0, 0, "", "", "", _DR.Item("Critical"), Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing), New client(_DR.Item("clientid"), _DR.Item("clientname"), _DR.Item("clientaddress"), _DR.Item("clientcity"), "", _DR.Item("clientemail"), _DR.Item("clientphone"), "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Date.MinValue, 0), _DR.Item("description"), IIf(_DR.Item("packagetype") Is DBNull.Value, "", _DR.Item("packagetype")), "", 0, "", "", 0, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0, 0, 0, 0, 0, _
                                             0, 0, Nothing, "", 0)
                        ' Packages keep the order in which the procedure returns rows, so clients
                        ' may appear interleaved.
                        res.Add(bl)
                    End While
                    ' On the normal path the reader is finished before Finally closes the
                    ' connection. On the exception path this step is skipped, and only the
                    ' connection Close in Finally remains.
                    _DR.Close()
                    Return res
                End With
            End If
        Catch ex As Exception
        Finally
            ' When connect() returned False the command never received a connection, so this test
            ' avoids calling Close on Nothing.
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        ' Nothing here means failure, while an empty list means no warehouse packages exist.
        Return Nothing
    End Function

End Class
