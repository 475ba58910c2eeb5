' Reads package lines from two MySQL stored procedures and turns each result row into a package
' object graph, returned as an ArrayList. Both methods follow one sequence: connect() must return
' True, a stored-procedure command runs on the _cn connection, a forward-only reader builds one
' package per row by column name, the reader is closed and the list returned, and Finally closes
' the connection and disposes the command. The first method filters by bill of lading. The second
' takes no filter and also fills container counts, delivery tracking, release staff and billing
' details. Any failure yields Nothing rather than a partial list.
Imports MySql.Data.MySqlClient

Partial Public Class package
    ''' <summary>
    ''' Lists package lines for one bill of lading. Only the bill of lading is sent to the
    ''' procedure; no client value is passed. Returns an ArrayList of package objects.
    ''' </summary>
    Public Function selectHouseItemsByBLAndClient(bL As String) As ArrayList

        ' The reader is declared outside the With block so it stays in scope for the row loop and
        ' the dr.Close call. It is assigned only once the command has been set up.
        Dim dr As MySqlDataReader
        ' The command is created before Try so the Finally block can see it and dispose it on
        ' every path, including when connect() returns False or throws.
        Dim sqlComm As New MySqlCommand
        Try
            ' When connect() returns False, the block is skipped. sqlComm.Connection is then still
            ' Nothing, so Finally only disposes the command, and the method falls through to
            ' Return Nothing.
            If connect() Then
                With sqlComm
                    ' Finally closes this same connection object through sqlComm.Connection, so
                    ' each call leaves _cn closed and the next call goes through connect() again
                    ' before use.
                    .Connection = _cn
                    ' With StoredProcedure, the CommandText is sent as a procedure name and its
                    ' arguments come only from the Parameters collection.
                    .CommandType = CommandType.StoredProcedure
                    ' If no procedure with this name exists on the server, ExecuteReader throws
                    ' and the call returns Nothing.
                    .CommandText = "selectHouseItemsByBLClient"
                    ' Must match the parameter name declared by selectHouseItemsByBLClient,
                    ' because stored-procedure parameters are bound by name.
                    .Parameters.AddWithValue("pBL", bL)

                    ' The reader keeps the connection busy until dr is closed, and rows can be
                    ' read only forward, once each.
                    dr = .ExecuteReader

                    ' The house's client is built with only id and name. The package's client is
                    ' built separately from the same columns and also carries address, city, email
                    ' and phone. The two are distinct objects with the same id.
                    Dim _pkg As package
                    ' The list is untyped, so callers must cast each item back to package. It
                    ' exists only inside this call and is discarded if any row throws.
                    Dim _pkgL As New ArrayList
                    ' Read returns False after the last row, so a bill of lading with no matching
                    ' rows leaves the loop at once and gives an empty list, not Nothing. For a row
                    ' with NULL Status, rotationdate and NoOfPkgs, the package gets a Status of "
                    ' " (one space), a rotationdate of today at midnight through Now.Date, and
                    ' NoOfPkgs 0. IIf returns Object, so CStr, CDate and CInt convert whichever
                    ' value was chosen.
                    While dr.Read
                        ' The User permission flags are fixed constants and are not read from the
                        ' row. The master user's name is left empty in this list.
                        With dr
                            ' Every column converted with CInt, CDate, CDec, CBool or CStr and no
                            ' DBNull check must not be NULL. A single NULL throws, and the catch
                            ' below then makes the whole call return Nothing instead of a partial
                            ' list. Only Status, containertype, rotationdate, packagetype,
                            ' NoOfPkgs and Category have defaults.
                            _pkg = New package(CInt(!packageid),
                                              New norrarix(CInt(!norrarixid),
                                               New client(CInt(!ClientID),
                                                          !Clientname, "", "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Date.MinValue, 0D), "",
                                                     New OceanMaster(CInt(!OceanMasterId), CDate(!ETA), !Voyage, CInt(!NoOfUnits), CStr(!BillOfLading),
                                                  CStr(!BookingNumber), CDate(!SailingDate),
                                                 New port(CInt(!loadingportid), CStr(!loadingport), "", "", ""),
                                                  New port(CInt(!PortOfDischargeId), CStr(!dischargeport), "", "", ""),
                                                  New shippingline(0, !ShippinglineName, "", "", "", "", "", "", "", "", Nothing, 12, 0D),
                                                  New shippingagent(0, !destshipsagname, "", "", "", "", "", "", ""),
                                                  CDec(!GrossWeight),
                                                  CDec(!volume),
                                                   New shippingagent(0, !Shipper, "", "", "", "", "", "", ""),
                                                    New shippingagent(0, !dshippingagentname, "", "", "", "", "", "", ""),
                                                   CStr(IIf(!Status Is DBNull.Value, " ", !Status)),
                                                  New terminal(0, !loadingterminalName, Nothing, ""),
                                                  New vessel(0, !vesselName, Nothing, "", "", "", "", ""), !ContainerNumber,
                                                  New User(0, "", "", "", "", Nothing, "", True, True, True, True, True, True,
                                                           False, False, False, False, False, False, False, False, False, False, False, False,
                                                           False, False, False, False, False, False,
                                                           True, True, False, True, True,
                                                           False, False, False, False, False, False, False, False, False, False, False, False),
                                                  CDate(!masterStamp),
                                                  CStr(!Direction),
                                                  CStr(!sealnumber),
                                                 New containertype(0, !containertypename, "", CStr(IIf(!containertype Is DBNull.Value, "", !containertype))),
                                                  CStr(!cepsrotation), Nothing,
                                                  New terminal(0, CStr(!dischargeterminalname), Nothing, ""),
                                                  CDate(IIf(!rotationdate Is DBNull.Value, Now.Date, !rotationdate)),
                                                  CStr(!jobNumber),
                                                  CStr(!JobType),
                                                  CStr(!BoxFileNo), Nothing,
                                                  CStr(!DeclarationNumber),
                                                  CStr(!ContainerMix),
                                                  0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7),
                                                    CStr(!HouseBillOfLading), 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True,
                                                    Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID",
                                                    Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing),
                                                    New client(CInt(!clientid), !clientname, !clientaddress, !clientcity, "", !clientemail, !clientphone, "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Date.MinValue, 0D),
                                               CStr(!description),
                                               CStr(IIf(!packagetype Is DBNull.Value, "", !packagetype)),
                                               "",
                                                CInt(IIf(!NoOfPkgs Is DBNull.Value, 0, !NoOfPkgs)),
                                                 "", "", 0, "", Nothing, CStr(IIf(!Category Is DBNull.Value, "", !Category)),
                                                 Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing,
                                                 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)
                            ' A new package is built on each pass, so reusing the _pkg variable
                            ' does not make list entries share one object. Entries keep the order
                            ' in which the procedure returned the rows.
                            _pkgL.Add(_pkg)
                        End With
                    End While
                    ' Closed before returning, because a connection cannot run another command
                    ' while a reader is open on it.
                    dr.Close()

                    ' Returning from inside Try still runs Finally first, so the caller gets the
                    ' list only after the connection is closed and the command disposed.
                    Return _pkgL

                End With
            End If

        Catch ex As Exception
        Finally
            ' This runs after the Return above too, so the connection is closed on success and
            ' after an exception. On the success path the reader is already closed before its
            ' connection.
            If sqlComm.Connection IsNot Nothing Then sqlComm.Connection.Close()
            ' Dispose runs on every path, including after connect() returned False and the command
            ' never had a connection.
            sqlComm.Dispose()
        End Try
        ' Reached when connect() returns False or any exception is thrown. Callers must treat
        ' Nothing as failure, apart from an empty list, which means no rows matched.
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists package lines for payment follow-up. It takes no filter argument, so the procedure
    ''' alone decides which rows qualify. It has the same Nothing-on-failure rule as the method
    ''' above.
    ''' </summary>
    Public Function selectItemsPayment() As ArrayList

        ' Same role as in the method above: it is assigned by ExecuteReader and closed after the
        ' loop on the success path.
        Dim dr As MySqlDataReader
        ' Created before Try for the same reason as above, so Finally can dispose it whatever
        ' happens inside.
        Dim sqlComm As New MySqlCommand
        Try
            ' A False result skips everything down to Return Nothing, and Finally then only
            ' disposes the command because no connection was attached.
            If connect() Then
                With sqlComm
                    ' The _cn connection is attached here, and Finally later closes it through
                    ' this property.
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' The Parameters collection stays empty, so this call matches a procedure with
                    ' no parameters, and which rows come back is decided entirely on the server.
                    .CommandText = "selectItemsPayment"

                    ' As above, the reader holds the connection until it is closed after the loop.
                    dr = .ExecuteReader

                    Dim _pkg As package
                    ' One package is added per row. An empty result gives an empty list, which
                    ' callers must tell apart from Nothing.
                    Dim _pkgL As New ArrayList
                    ' Each Read advances one row and returns False after the last. Inside the row,
                    ' the trackingrelease gets its own norrarix and OceanMaster, whose only row
                    ' value is eta and whose status is the literal "Expected". The release
                    ' employee is built from relEmployeeName, relEmployeeLastName and
                    ' relEmployeeMiddleName with status "ON DUTY".
                    While dr.Read
                        ' Unlike the first method, this row fills the master user's name from
                        ' masteruser. It reads the Twenty, Forty, CAR_LCL, ExWH,
                        ' ContainersDelivered and ContainersLeft values that the first method sets
                        ' to 0 or False, and it adds trackingstatus, ContainerStatus and a
                        ' trackingBLBill. Dates such as datedelivered, PreventiveDate,
                        ' GatedOutDate, AccountsDateFileReceived, DateBillDelivered, DateFullPaid
                        ' and DatePartialPaid pass through CDate with no DBNull check, so a NULL
                        ' in any of them makes the whole call return Nothing.
                        With dr
                            ' Columns are looked up by name, so selectItemsPayment must return the
                            ' container counts, delivery tracking and billing columns as well as
                            ' the bill-of-lading columns, or the first row throws.
                            _pkg = New package(CInt(!packageid),
                                              New norrarix(CInt(!norrarixid), New client(CInt(!ClientID), !Clientname, "", "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Date.MinValue, 0D), "",
                                                      New OceanMaster(CInt(!OceanMasterId), CDate(!ETA), !Voyage, CInt(!NoOfUnits), CStr(!BillOfLading),
                                                                  CStr(!BookingNumber), CDate(!SailingDate),
                                                                  New port(CInt(!loadingportid), CStr(!loadingport), "", "", ""),
                                                                 New port(CInt(!PortOfDischargeId), CStr(!dischargeport), "", "", ""),
                                                              New shippingline(0, !ShippinglineName, "", "", "", "", "", "", "", "", Nothing, 12, 0D),
                                                               New shippingagent(0, !destshipsagname, "", "", "", "", "", "", ""),
                                                              CDec(!GrossWeight),
                                                              CDec(!volume),
                                                        New shippingagent(0, !Shipper, "", "", "", "", "", "", ""),
                                                        New shippingagent(0, !dshippingagentname, "", "", "", "", "", "", ""),
                                                           CStr(IIf(!Status Is DBNull.Value, " ", !Status)),
                                                          New terminal(0, !loadingterminalName, Nothing, ""),
                                                          New vessel(0, !vesselName, Nothing, "", "", "", "", ""), !ContainerNumber,
                                                          New User(0, !masteruser, "", "", "", Nothing, "", True, True, True, True, True, True,
                                                                   False, False, False, False, False, False, False, False, False, False, False, False,
                                                                   False, False, False, False, False, False,
                                                                   True, True, False, True, True,
                                                                   False, False, False, False, False, False, False, False, False, False, False, False),
                                                          CDate(!masterStamp),
                                                          CStr(!Direction), CStr(!sealnumber),
                                                          New containertype(0, !containertypename, "", CStr(IIf(!containertype Is DBNull.Value, "", !containertype))),
                                                                              CStr(!cepsrotation), Nothing,
                                                          New terminal(0, CStr(!dischargeterminalname), Nothing, ""),
                                                          CDate(IIf(!rotationdate Is DBNull.Value, Now.Date, !rotationdate)),
                                                          CStr(!jobNumber), CStr(!JobType), CStr(!BoxFileNo), Nothing,
                                                          CStr(!DeclarationNumber), CStr(!ContainerMix),
                                                          CInt(!Twenty), CInt(!Forty), CInt(!CAR_LCL), CBool(!ExWH),
                                                          CInt(!ContainersDelivered), CInt(!ContainersLeft),
                                                          False, 0, 0, Nothing, False, Nothing, "", 7),
                                                      CStr(!HouseBillOfLading), 0, 0, "", CStr(!trackingstatus), Nothing, Date.MinValue, False, False, CStr(!ContainerStatus), Nothing, Nothing, Nothing, Nothing,
                                                                              New trackingrelease(New norrarix(0, Nothing, "",
                                                                                  New OceanMaster(0, CDate(!eta), "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing,
                                                                                                  "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue,
                                                                                                  "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7),
                                                                                  "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True,
                                                                                  Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID",
                                                                                  Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing),
                                                          CBool(!Delivered), Date.MinValue, CDate(!datedelivered), CBool(!CustomPreventive),
                                                          CDate(!PreventiveDate),
                                                          CStr(!PreventiveRemarks),
                                                          CBool(!GatedOut),
                                                          CDate(!GatedOutDate),
                                                          CBool(!CompanyDelivery),
                                                          CBool(!ReadyForBilling),
                                                          CBool(!Billed),
                                                          CStr(!ReceivedBy),
                                                          CStr(!WaybillNo),
                                                          CStr(!DeliveryRemarks),
                                                          CBool(!Warehouse),
                                                        Nothing, New employee(0, CStr(!relEmployeeName),
                                                        "", "", "", "", "", Nothing, Nothing, "", CStr(!relEmployeeLastName), CStr(!relEmployeeMiddleName),
                                                        "", "", "", "", "", "", Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, Nothing,
                                                          "", "ON DUTY", Nothing, Date.MinValue, "", Date.MinValue, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False),
                                                      CStr(!GatedOutRemarks),
                                                        Date.MinValue, 0D, 0D, 0D, Date.MinValue, "", Date.MinValue),
                                                      True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID",
                                        New trackingBLBill(Nothing, CDec(!BillAmount), CStr(!BillNumber), Nothing, "", CBool(!Billed), Date.MinValue, Nothing, Nothing, CBool(!AccountsFileReceived),
                                        "", Date.MinValue, CBool(!Dispatched), CDate(!AccountsDateFileReceived), CBool(!BillDelivered),
                                        CDate(!DateBillDelivered), CStr(!BillReceivedBy), CBool(!FullPaid), CDate(!DateFullPaid), CBool(!PartialPaid), CDate(!DatePartialPaid),
                                        CDec(!BillTax), CDec(!BillLevy), Nothing, CDec(!TaxableCharge), CDec(!OtherCharges), 0D, CDec(!BillAmountPaid), CDec(!billAmountDue),
                                        CStr(!ReceivedRemarks), "", "", "", ""),
                                                      Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing),
                                                        New client(CInt(!clientid), !clientname, !clientaddress, !clientcity, "", !clientemail, !clientphone, "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Date.MinValue, 0D),
                                               CStr(!description),
                                               CStr(IIf(!packagetype Is DBNull.Value, "", !packagetype)),
                                               "",
                                                CInt(IIf(!NoOfPkgs Is DBNull.Value, 0, !NoOfPkgs)),
                                                 "", "", 0, "", Nothing, CStr(IIf(!Category Is DBNull.Value, "", !Category)),
                                                 Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing,
                                                 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)
                            ' Each pass adds a freshly built package, so entries are separate
                            ' objects, in the order the procedure returned them.
                            _pkgL.Add(_pkg)
                        End With
                    End While
                    ' Closed before returning so the connection is free when Finally closes it.
                    dr.Close()

                    ' Finally runs before this list reaches the caller, closing the connection
                    ' after the reader has already been closed.
                    Return _pkgL

                End With
            End If

        Catch ex As Exception
        Finally
            ' sqlComm.Connection is Nothing only when execution stopped before the connection was
            ' attached, for example when connect() returned False or threw. Otherwise _cn is
            ' closed here whether or not reading succeeded.
            If sqlComm.Connection IsNot Nothing Then sqlComm.Connection.Close()
            ' Disposing releases the command on every path, and the list already built does not
            ' depend on it.
            sqlComm.Dispose()
        End Try
        ' Reached when connect() returns False or any exception is thrown; an empty list means
        ' only that no rows were returned.
        Return Nothing
    End Function
End Class
