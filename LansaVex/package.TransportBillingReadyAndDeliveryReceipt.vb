' Three functions run parameterless stored procedures on the shared connection _cn and read the
' rows through a MySqlDataReader. selectTransportItems and selectShipmentReadyForBillingItems turn
' each row into a fully nested package graph, with client, norrarix, OceanMaster and tracking
' objects, and return the packages in an ArrayList. SelectPackageDeliveryReceipt returns one
' string. Each function calls connect() first and closes cmd.Connection in Finally, which is the
' _cn object itself, so the connection is closed after every call whatever the outcome. A False
' connect() or any exception makes each function return Nothing.
Imports MySql.Data.MySqlClient
Partial Public Class package
    ''' <summary>
    ''' Returns Nothing if connect() is False, or after showing the error if any read or cast
    ''' throws. An empty result set gives an empty list instead, so callers must treat Nothing and
    ''' an empty list differently.
    ''' </summary>
    Public Function selectTransportItems() As ArrayList
        ' rd is assigned only inside the If, after connect() succeeds, so it is read only on the
        ' path where ExecuteReader has already run.
        Dim rd As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            ' When connect() is False, cmd.Connection is never set, the If is skipped, Finally
            ' only disposes the command, and the function reaches the final Return Nothing.
            If connect() Then
                With cmd
                    ' _cn is assigned by reference, so the Close in Finally acts on the shared
                    ' connection object and not on a copy.
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectTransportItems"
                    ' The procedure takes no parameters, so it alone decides which rows come back
                    ' and in what order. The list keeps that order.
                    rd = .ExecuteReader

                End With
                Dim ls As New ArrayList
                ' Each row produces exactly one package, so the list length equals the row count.
                ' For example, three rows give three packages and zero rows give an empty list.
                While rd.Read

                    ' CInt, CDate, CStr and CBool throw on a NULL column, which turns the whole
                    ' call into Nothing. Only Status, containertype, rotationdate, packagetype,
                    ' NoOfPkgs and Category are checked for DBNull. A NULL Status becomes a single
                    ' space and a NULL rotationdate becomes today's date, not Date.MinValue. IIf
                    ' evaluates both branches, which works here only because rd(...) returns
                    ' DBNull.Value instead of throwing. The release embeds its own norrarix
                    ' carrying only the ETA and an "Expected" status, and Billed is always passed
                    ' as False in this list.
                    Dim trp As New package(CInt(rd("packageid")),
                        New norrarix(CInt(rd("norrarixid")),
                            New client(CInt(rd("clientID")), CStr(rd("clientname")), "", "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Date.MinValue, 0D),
                            "",
                            New OceanMaster(CInt(rd("OceanMasterId")), CDate(rd("ETA")), CStr(rd("Voyage")), CInt(rd("NoOfUnits")), CStr(rd("BillOfLading")), CStr(rd("BookingNumber")), CDate(rd("SailingDate")),
                                New port(CInt(rd("loadingportid")), CStr(rd("loadingport")), "", "", ""), New port(CInt(rd("PortOfDischargeId")), CStr(rd("dischargeport")), "", "", ""),
                                New shippingline(0, CStr(rd("ShippinglineName")), "", "", "", "", "", "", "", "", Nothing, 12, 0D), New shippingagent(0, CStr(rd("destshipsagname")), "", "", "", "", "", "", ""), CDec(rd("GrossWeight")), CDec(rd("volume")), New shippingagent(0, CStr(rd("Shipper")), "", "", "", "", "", "", ""),
                                New shippingagent(0, CStr(rd("dshippingagentname")), "", "", "", "", "", "", ""), IIf(rd("Status") Is DBNull.Value, " ", rd("Status")),
                                New terminal(0, CStr(rd("loadingterminalName")), Nothing, ""), New vessel(0, CStr(rd("vesselName")), Nothing, "", "", "", "", ""), CStr(rd("ContainerNumber")),
                                New User(0, CStr(rd("masteruser")), "", "", "", Nothing, "", True, True, True, True, True, True,
                                         False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False,
                                         True, True, False, True, True,
                                         False, False, False, False, False, False, False, False, False, False, False, False),
                                CDate(rd("masterStamp")), CStr(rd("Direction")), CStr(rd("sealnumber")),
                                New containertype(0, CStr(rd("containertypename")), "", IIf(rd("containertype") Is DBNull.Value, "", rd("containertype"))),
                                CStr(rd("cepsrotation")), Nothing, New terminal(0, CStr(rd("dischargeterminalname")), Nothing, ""),
                                IIf(rd("rotationdate") Is DBNull.Value, Now.Date, rd("rotationdate")), CStr(rd("jobNumber")), CStr(rd("JobType")), CStr(rd("BoxFileNo")),
                                Nothing, CStr(rd("DeclarationNumber")), CStr(rd("ContainerMix")), 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7),
                            CStr(rd("HouseBillOfLading")), 0D, 0D, "", CStr(rd("trackingstatus")), Nothing, Date.MinValue, False, False, CStr(rd("ContainerStatus")), Nothing,
                            New trackingfcvr("", Date.MinValue, Date.MinValue, Nothing, "", "", "", False, "", Date.MinValue, Date.MinValue, Nothing, Date.MinValue, Nothing, Nothing, False),
                            New trackingboe(Nothing, "", Date.MinValue, CDate(rd("datedutypaid")), 0D, "", True, "", Date.MinValue, "", "", Date.MinValue, Nothing, False, "", Date.MinValue, Nothing, "", "", 0D, Date.MinValue, 0D, "", 1D, ""),
                            Nothing,
                            New trackingrelease(
                                New norrarix(0, Nothing, "",
                                    New OceanMaster(0, CDate(rd("eta")), "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7),
                                    "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing),
                                CBool(rd("Delivered")), CDate(rd("TerminalReleaseDate")),
                                CDate(rd("datedelivered")), CBool(rd("CustomPreventive")), CDate(rd("PreventiveDate")),
                                CStr(rd("PreventiveRemarks")), CBool(rd("GatedOut")), CDate(rd("GatedOutDate")),
                                CBool(rd("CompanyDelivery")), CBool(rd("ReadyForBilling")), False, CStr(rd("ReceivedBy")),
                                CStr(rd("WaybillNo")), CStr(rd("DeliveryRemarks")), CBool(rd("Warehouse")), Nothing,
                                New employee(0, CStr(rd("exEmployeeName")), "", "", "", "", "", Nothing, Nothing, "", CStr(rd("exEmployeeLastName")), CStr(rd("exEmployeeMiddleName")), "", "", "", "", "", "", Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, Nothing, "", "ON DUTY", Nothing, Date.MinValue, "", Date.MinValue, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False),
                                CStr(rd("GatedOutRemarks")), Date.MinValue, 0D, 0D, 0D, Date.MinValue, "", Date.MinValue),
                            True,
                            New trackingRelExam(Nothing, Date.MinValue, CDate(rd("TerminalReleaseDate")), Date.MinValue, Date.MinValue, Nothing, "", Nothing, False, Date.MinValue,
                                New employee(0, CStr(rd("examEmployeeName")), "", "", "", "", "", Nothing, Nothing, "", CStr(rd("examEmployeeLastName")), CStr(rd("examEmployeeMiddleName")), "", "", "", "", "", "", Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, Nothing, "", "ON DUTY", Nothing, Date.MinValue, "", Date.MinValue, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False),
                                0D, 0D, Date.MinValue, Nothing, CStr(rd("ExamDestination")), 0D, 0D, 0D, Date.MinValue, "", False, ""),
                            "", Nothing, 1, 0, 0, 0, 0, "", "", "", CBool(rd("Critical")),
                            Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing,
                            Nothing, Date.MinValue, CStr(rd("PlaceOfDelivery")), "", "", Nothing, "", "", "", "", "", Nothing),
                        New client(CInt(rd("clientid")), CStr(rd("clientname")), CStr(rd("clientaddress")), CStr(rd("clientcity")), "", CStr(rd("clientemail")), CStr(rd("clientphone")), "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Date.MinValue, 0D),
                        CStr(rd("description")), IIf(rd("packagetype") Is DBNull.Value, "", rd("packagetype")),
                        "", CInt(IIf(rd("NoOfPkgs") Is DBNull.Value, 0, rd("NoOfPkgs"))), "", "", 0D, "", Date.MinValue, IIf(rd("Category") Is DBNull.Value, "", rd("Category")),
                        Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)
                    ' ArrayList stores Object, so callers must cast each element back to package
                    ' before using its members.
                    ls.Add(trp)
                End While
                ' The reader is closed before the Return. Finally still runs after this Return, so
                ' the connection is closed only after the reader is done.
                rd.Close()
                ' This Return is taken only when every row converted without an exception. One bad
                ' row anywhere discards the rows already added.
                Return ls

            End If
        Catch ex As Exception
            ' MsgBox blocks until the user dismisses it. Execution then goes through Finally and
            ' falls to Return Nothing, because neither Catch nor Finally returns.
            MsgBox(ex.Message)
        Finally
            ' The IsNot Nothing check covers the path where connect() returned False and no
            ' connection was ever attached to cmd.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returned False or an exception was caught, never after a
        ' successful read.
        Return Nothing
    End Function
    ''' <summary>
    ''' Follows the same pattern as selectTransportItems but reads a different procedure. It differs
    ''' in several ways: the norrarix has no client, the release has no embedded norrarix and takes
    ''' Billed from the row, the exam object carries no row data, Critical is False and
    ''' PlaceOfDelivery is empty. Its Catch is empty, so a failure returns Nothing with no message
    ''' shown. Callers cannot tell a failed cast from a failed connect().
    ''' </summary>
    Public Function selectShipmentReadyForBillingItems() As ArrayList
        Dim rd As MySqlDataReader
        ' The command is created before the Try so that Finally can always dispose it, even when
        ' connect() fails.
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectShipmentReadyForBillingItems"
                    rd = .ExecuteReader

                End With
                Dim ls As New ArrayList
                While rd.Read

                    ' Only Status, containertype, rotationdate, packagetype, NoOfPkgs and Category
                    ' are guarded against DBNull, as in selectTransportItems. For example, a NULL
                    ' NoOfPkgs makes IIf yield 0 and CInt(0) gives 0, while 5 gives 5. A NULL
                    ' Status becomes " ". A NULL in any other column, such as Billed or
                    ' datedelivered, makes the CBool or CDate throw, and the whole call silently
                    ' returns Nothing.
                    Dim trp As New package(CInt(rd("packageid")),
                        New norrarix(CInt(rd("norrarixid")), Nothing, "",
                            New OceanMaster(CInt(rd("OceanMasterId")), CDate(rd("ETA")), CStr(rd("Voyage")), CInt(rd("NoOfUnits")), CStr(rd("BillOfLading")), CStr(rd("BookingNumber")), CDate(rd("SailingDate")),
                                New port(CInt(rd("loadingportid")), CStr(rd("loadingport")), "", "", ""), New port(CInt(rd("PortOfDischargeId")), CStr(rd("dischargeport")), "", "", ""),
                                New shippingline(0, CStr(rd("ShippinglineName")), "", "", "", "", "", "", "", "", Nothing, 12, 0D), New shippingagent(0, CStr(rd("destshipsagname")), "", "", "", "", "", "", ""), CDec(rd("GrossWeight")), CDec(rd("volume")), New shippingagent(0, CStr(rd("Shipper")), "", "", "", "", "", "", ""),
                                New shippingagent(0, CStr(rd("dshippingagentname")), "", "", "", "", "", "", ""), IIf(rd("Status") Is DBNull.Value, " ", rd("Status")),
                                New terminal(0, CStr(rd("loadingterminalName")), Nothing, ""), New vessel(0, CStr(rd("vesselName")), Nothing, "", "", "", "", ""), CStr(rd("ContainerNumber")),
                                New User(0, CStr(rd("masteruser")), "", "", "", Nothing, "", True, True, True, True, True, True,
                                         False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False,
                                         True, True, False, True, True,
                                         False, False, False, False, False, False, False, False, False, False, False, False),
                                CDate(rd("masterStamp")), CStr(rd("Direction")), CStr(rd("sealnumber")),
                                New containertype(0, CStr(rd("containertypename")), "", IIf(rd("containertype") Is DBNull.Value, "", rd("containertype"))),
                                CStr(rd("cepsrotation")), Nothing, New terminal(0, CStr(rd("dischargeterminalname")), Nothing, ""),
                                IIf(rd("rotationdate") Is DBNull.Value, Now.Date, rd("rotationdate")), CStr(rd("jobNumber")), CStr(rd("JobType")), CStr(rd("BoxFileNo")),
                                Nothing, CStr(rd("DeclarationNumber")), CStr(rd("ContainerMix")), 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7),
                            CStr(rd("HouseBillOfLading")), 0D, 0D, "", CStr(rd("trackingstatus")), Nothing, Date.MinValue, False, False, CStr(rd("ContainerStatus")), Nothing,
                            New trackingfcvr("", Date.MinValue, Date.MinValue, Nothing, "", "", "", False, "", Date.MinValue, Date.MinValue, Nothing, Date.MinValue, Nothing, Nothing, False),
                            New trackingboe(Nothing, "", Date.MinValue, CDate(rd("datedutypaid")), 0D, "", True, "", Date.MinValue, "", "", Date.MinValue, Nothing, False, "", Date.MinValue, Nothing, "", "", 0D, Date.MinValue, 0D, "", 1D, ""),
                            Nothing,
                            New trackingrelease(Nothing, CBool(rd("Delivered")), CDate(rd("TerminalReleaseDate")),
                                CDate(rd("datedelivered")), CBool(rd("CustomPreventive")), CDate(rd("PreventiveDate")),
                                CStr(rd("PreventiveRemarks")), CBool(rd("GatedOut")), CDate(rd("GatedOutDate")),
                                CBool(rd("CompanyDelivery")), CBool(rd("ReadyForBilling")), CBool(rd("Billed")), CStr(rd("ReceivedBy")),
                                CStr(rd("WaybillNo")), CStr(rd("DeliveryRemarks")), CBool(rd("Warehouse")), Nothing, Nothing, "", Date.MinValue, 0D, 0D, 0D, Date.MinValue, "", Date.MinValue),
                            True,
                            New trackingRelExam(Nothing, Date.MinValue, Date.MinValue, Date.MinValue, Date.MinValue, Nothing, "", Nothing, False, Date.MinValue, Nothing, 0D, 0D, Date.MinValue, Nothing, "", 0D, 0D, 0D, Date.MinValue, "", False, ""),
                            "", Nothing, 1, 0, 0, 0, 0, "", "", "", False,
                            Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing,
                            Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing),
                        New client(CInt(rd("clientid")), CStr(rd("clientname")), CStr(rd("clientaddress")), CStr(rd("clientcity")), "", CStr(rd("clientemail")), CStr(rd("clientphone")), "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Date.MinValue, 0D),
                        CStr(rd("description")), IIf(rd("packagetype") Is DBNull.Value, "", rd("packagetype")),
                        "", CInt(IIf(rd("NoOfPkgs") Is DBNull.Value, 0, rd("NoOfPkgs"))), "", "", 0D, "", Date.MinValue, IIf(rd("Category") Is DBNull.Value, "", rd("Category")),
                        Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)
                    ' Each package is added only after its whole constructor expression has
                    ' evaluated, so a partially built package never enters the list.
                    ls.Add(trp)
                End While
                ' The reader is closed before the Return, and Finally then closes the connection.
                rd.Close()
                ' An empty result set returns an empty list here, unlike the Nothing returned on
                ' failure.
                Return ls

            End If
        Catch ex As Exception

        Finally
            ' As in selectTransportItems, the IsNot Nothing check covers the case where connect()
            ' returned False and cmd never got a connection.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Returned when connect() is False or after an exception has been swallowed by the empty
        ' Catch.
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the ReleaseNo of the last row the procedure yields. It gives an empty string when
    ''' there are no rows and Nothing when connect() fails or an exception is caught.
    ''' </summary>
    Public Function SelectPackageDeliveryReceipt() As String
        Dim rd As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            ' Without a connection the reader is never opened, and the function returns Nothing at
            ' the end rather than an empty string.
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPackageDeliveryReceipt"
                    ' The procedure is called with no parameters, so the release number it yields
                    ' does not depend on any package passed in by the caller.
                    rd = .ExecuteReader

                End With
                ' Starting from "" lets an empty result set return "" instead of Nothing. Callers
                ' can then tell "no rows" apart from a failure.
                Dim ls As String = ""
                While rd.Read

                    Dim trp As New package(0, Nothing, Nothing, "", "", "", 0, "", "", 0D, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)
                    ' Each row overwrites ls, so only the last row counts. For example, rows "R1"
                    ' then "R2" return "R2", and a single row returns its own value.
                    ls = rd("ReleaseNo")
                End While
                ' The reader is closed before the Return, and Finally then closes the connection
                ' and disposes the command.
                rd.Close()
                ' This is the only path that returns a non-Nothing value: connect() succeeded and
                ' every row was read without an exception.
                Return ls

            End If
        Catch ex As Exception

        Finally
            ' The same guarded close as in the other two functions. It runs on success, on failure
            ' and when connect() returned False.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only on a False connect() or a swallowed exception.
        Return Nothing
    End Function

End Class
