' These methods read export container and booking listings from MySQL stored procedures and turn
' each result row into a nested package object graph, and they update one package's port call
' estimate. Every method opens the shared _cn connection through connect(), runs one named
' procedure, and closes that connection in its Finally block. The four export listing methods
' build rows positionally, so the procedure's column names and the constructor argument order must
' both stay in step with this code. The listing methods differ in what they return when they fail:
' Nothing from the four export lists, and the possibly partial list from
' selectOutsideBookedContainers.
Imports MySql.Data.MySqlClient

Partial Public Class package

    ''' <summary>
    ''' Returns the export rows whose container number matches cont. It returns Nothing, not an
    ''' empty list, when connect() fails or any exception occurs, so callers must tell Nothing apart
    ''' from a search that found no rows.
    ''' </summary>
    Public Function SearchContainer(ByVal cont As String) As ArrayList
        Dim rd As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectExportContainersByContainerNumber"
                    ' The parameter name must match the procedure's declared parameter. The value
                    ' of cont is passed unchanged, so any trimming or wildcard handling happens in
                    ' the procedure, if at all.
                    .Parameters.AddWithValue("pContNo", cont)

                    ' The reader stays open on _cn while rows are read. The connection is only
                    ' closed in Finally, after the loop and rd.Close().
                    rd = .ExecuteReader
                End With
                Dim list As New ArrayList
                While rd.Read
                    ' One package is built per row, with norrarix, client, OceanMaster, ports,
                    ' terminal, vessel, shipmentcontainer, LogBook, booking, yardContainer and
                    ' yard nested inside it. Only Status, packagetype and NoOfPkgs are guarded
                    ' against DBNull; they fall back to " ", "" and 0. Every other column goes
                    ' straight through CInt, CStr, CDate, CDec or CBool, so a single NULL in any
                    ' of them throws InvalidCastException. The Catch below turns that into a
                    ' Nothing result for the whole call rather than skipping the row. The shipping
                    ' line, terminal and vessel get id 0, so only their names are loaded.
                    ' "PREPAID" and the numeric literals are passed as fixed values.
                    Dim cust As New package(CInt(rd("packageid")), New norrarix(CInt(rd("norrarixid")), New client(CInt(rd("clientid")), CStr(rd("clientname")), CStr(rd("clientaddress")), CStr(rd("clientcity")), "", CStr(rd("clientemail")), CStr(rd("clientphone")), "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0),
                                            "",
                                            New OceanMaster(CInt(rd("OceanMasterId")), CDate(rd("ETA")), CStr(rd("Voyage")), CInt(rd("NoOfUnits")), CStr(rd("BillOfLading")), CStr(rd("BookingNumber")), CDate(rd("SailingDate")), New port(CInt(rd("loadingportid")), CStr(rd("loadingport")), "", "", ""), New port(CInt(rd("PortOfDischargeId")), CStr(rd("dischargeport")), "", "", ""), New shippingline(0, CStr(rd("ShippinglineName")), "", "", "", "", "", "", "", "", Nothing, 12, 0), Nothing, CDec(rd("GrossWeight")), CDec(rd("volume")), Nothing, Nothing, IIf(rd("Status") Is DBNull.Value, " ", rd("Status")), New terminal(0, CStr(rd("loadingterminalName")), Nothing, ""), New vessel(0, CStr(rd("vesselName")), Nothing, "", "", "", "", ""), CStr(rd("ContainerNumber")), Nothing, Nothing, CStr(rd("Direction")), CStr(rd("sealnumber")), Nothing, CStr(rd("cepsrotation")), Nothing, Nothing, Nothing, CStr(rd("jobNumber")), CStr(rd("JobType")), CStr(rd("BoxFileNo")), Nothing, "", CStr(rd("ContainerMix")), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, New shipmentcontainer(CInt(rd("ContainerID")), Nothing, CStr(rd("ContainerNumber")), "", Nothing, CStr(rd("ContainerType")), "", CStr(rd("ContainerStatus")), Nothing, Nothing, New LogBook(CInt(rd("LogID")), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, True, "", Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, "", 1, Nothing), New booking(CInt(rd("BookingID")), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing), Nothing, Nothing, New yardContainer(0, Nothing, Nothing, Nothing, Nothing, Nothing, CDate(rd("ExpectedDateOut")), Nothing, New yard(CInt(rd("YardID")), CStr(rd("YardName")), Nothing, "", Nothing), Nothing, "", Nothing, Nothing)), "", 7), CStr(rd("HouseBillOfLading")), Nothing, Nothing, "", CStr(rd("trackingstatus")), Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, Nothing, Nothing, Nothing, Nothing, "", "", "", CBool(rd("Critical")), Nothing, CDate(rd("logDate")), Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing), Nothing, CStr(rd("description")), IIf(rd("packagetype") Is DBNull.Value, "", rd("packagetype")), "", IIf(rd("NoOfPkgs") Is DBNull.Value, 0, rd("NoOfPkgs")), "", "", Nothing, "", Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing)


                    list.Add(cust)

                End While
                ' The reader is closed before returning. Finally still runs after Return, so the
                ' connection is closed as well.
                rd.Close()
                Return list
            End If
        Catch ex As Exception

        Finally
            ' cmd.Connection is assigned only inside the If, so it is still Nothing when connect()
            ' returned False. This guard avoids a NullReferenceException on that path.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' This line is reached only when connect() returned False or an exception was swallowed
        ' above.
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists export rows with no filter. Each row has the same shape as SearchContainer with two
    ''' differences: the container's booking slot is left Nothing, and ApprovedPermits is read as an
    ''' integer into the norrarix. The procedure therefore must return an ApprovedPermits column,
    ''' but no BookingID.
    ''' </summary>
    Public Function selectExportShipsideContainers() As ArrayList
        Dim rd As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectExportShipsideContainers"

                    ' The procedure takes no parameters, so any selection rules live entirely in
                    ' the procedure.
                    rd = .ExecuteReader
                End With
                Dim list As New ArrayList
                While rd.Read
                    ' The DBNull rules are the same as in SearchContainer. Only Status,
                    ' packagetype and NoOfPkgs have fallbacks, and a NULL in any other read column
                    ' makes the whole call return Nothing.
                    Dim cust As New package(CInt(rd("packageid")), New norrarix(CInt(rd("norrarixid")), New client(CInt(rd("clientid")), CStr(rd("clientname")), CStr(rd("clientaddress")), CStr(rd("clientcity")), "", CStr(rd("clientemail")), CStr(rd("clientphone")), "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0),
                                            "",
                                            New OceanMaster(CInt(rd("OceanMasterId")), CDate(rd("ETA")), CStr(rd("Voyage")), CInt(rd("NoOfUnits")), CStr(rd("BillOfLading")), CStr(rd("BookingNumber")), CDate(rd("SailingDate")), New port(CInt(rd("loadingportid")), CStr(rd("loadingport")), "", "", ""), New port(CInt(rd("PortOfDischargeId")), CStr(rd("dischargeport")), "", "", ""), New shippingline(0, CStr(rd("ShippinglineName")), "", "", "", "", "", "", "", "", Nothing, 12, 0), Nothing, CDec(rd("GrossWeight")), CDec(rd("volume")), Nothing, Nothing, IIf(rd("Status") Is DBNull.Value, " ", rd("Status")), New terminal(0, CStr(rd("loadingterminalName")), Nothing, ""), New vessel(0, CStr(rd("vesselName")), Nothing, "", "", "", "", ""), CStr(rd("ContainerNumber")), Nothing, Nothing, CStr(rd("Direction")), CStr(rd("sealnumber")), Nothing, CStr(rd("cepsrotation")), Nothing, Nothing, Nothing, CStr(rd("jobNumber")), CStr(rd("JobType")), CStr(rd("BoxFileNo")), Nothing, "", CStr(rd("ContainerMix")), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, New shipmentcontainer(CInt(rd("ContainerID")), Nothing, CStr(rd("ContainerNumber")), "", Nothing, CStr(rd("ContainerType")), "", CStr(rd("ContainerStatus")), Nothing, Nothing, New LogBook(CInt(rd("LogID")), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, True, "", Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, "", 1, Nothing), Nothing, Nothing, Nothing, New yardContainer(0, Nothing, Nothing, Nothing, Nothing, Nothing, CDate(rd("ExpectedDateOut")), Nothing, New yard(CInt(rd("YardID")), CStr(rd("YardName")), Nothing, "", Nothing), Nothing, "", Nothing, Nothing)), "", 7), CStr(rd("HouseBillOfLading")), Nothing, Nothing, "", CStr(rd("TrackingStatus")), Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, Nothing, Nothing, Nothing, CInt(rd("ApprovedPermits")), "", "", "", CBool(rd("Critical")), Nothing, CDate(rd("logDate")), Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing), Nothing, CStr(rd("description")), IIf(rd("packagetype") Is DBNull.Value, "", rd("packagetype")), "", IIf(rd("NoOfPkgs") Is DBNull.Value, 0, rd("NoOfPkgs")), "", "", Nothing, "", Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing)


                    list.Add(cust)

                End While
                ' The reader is closed, then the list is returned. The Finally block closes the
                ' connection afterwards.
                rd.Close()
                Return list
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists export rows for a date range. The rows are thinner than in the other export lists. The
    ''' shipmentcontainer carries only its id, number and type, with no status, LogBook, booking or
    ''' yard. The norrarix gets empty tracking status, no logDate and no ApprovedPermits. The
    ''' procedure therefore needs fewer columns, and callers must not expect those members to be
    ''' filled.
    ''' </summary>
    Public Function selectExportShipsideContainersByDate(ByVal datefrm As Date, ByVal datto As Date) As ArrayList
        Dim rd As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectExportShipsideContainersByDate"
                    ' Both dates are passed as given, with no check that datefrm is on or before
                    ' datto. The handling of a reversed range is left to the procedure.
                    .Parameters.AddWithValue("pdateto", datto)
                    .Parameters.AddWithValue("pdatefrom", datefrm)
                    ' pClientID is always sent as 0, so callers of this method cannot pass a
                    ' client of their own.
                    .Parameters.AddWithValue("pClientID", 0)

                    rd = .ExecuteReader
                End With
                Dim list As New ArrayList
                While rd.Read
                    ' In this row, ContainerStatus, LogID, BookingID, YardID, YardName,
                    ' ExpectedDateOut, trackingstatus and logDate are never read. Critical is
                    ' still converted with CBool, so a NULL there fails the whole call.
                    Dim cust As New package(CInt(rd("packageid")), New norrarix(CInt(rd("norrarixid")), New client(CInt(rd("clientid")), CStr(rd("clientname")), CStr(rd("clientaddress")), CStr(rd("clientcity")), "", CStr(rd("clientemail")), CStr(rd("clientphone")), "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0),
                                            "",
                                            New OceanMaster(CInt(rd("OceanMasterId")), CDate(rd("ETA")), CStr(rd("Voyage")), CInt(rd("NoOfUnits")), CStr(rd("BillOfLading")), CStr(rd("BookingNumber")), CDate(rd("SailingDate")), New port(CInt(rd("loadingportid")), CStr(rd("loadingport")), "", "", ""), New port(CInt(rd("PortOfDischargeId")), CStr(rd("dischargeport")), "", "", ""), New shippingline(0, CStr(rd("ShippinglineName")), "", "", "", "", "", "", "", "", Nothing, 12, 0), Nothing, CDec(rd("GrossWeight")), CDec(rd("volume")), Nothing, Nothing, IIf(rd("Status") Is DBNull.Value, " ", rd("Status")), New terminal(0, CStr(rd("loadingterminalName")), Nothing, ""), New vessel(0, CStr(rd("vesselName")), Nothing, "", "", "", "", ""), CStr(rd("ContainerNumber")), Nothing, Nothing, CStr(rd("Direction")), CStr(rd("sealnumber")), Nothing, CStr(rd("cepsrotation")), Nothing, Nothing, Nothing, CStr(rd("jobNumber")), CStr(rd("JobType")), CStr(rd("BoxFileNo")), Nothing, "", CStr(rd("ContainerMix")), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, New shipmentcontainer(CInt(rd("ContainerID")), Nothing, CStr(rd("ContainerNumber")), "", Nothing, CStr(rd("ContainerType")), "", "", Nothing, Nothing, Nothing, Nothing, False, 0, Nothing), "", 7), CStr(rd("HouseBillOfLading")), Nothing, Nothing, "", "", Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, Nothing, Nothing, Nothing, Nothing, "", "", "", CBool(rd("Critical")), Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing), Nothing, CStr(rd("description")), IIf(rd("packagetype") Is DBNull.Value, "", rd("packagetype")), "", IIf(rd("NoOfPkgs") Is DBNull.Value, 0, rd("NoOfPkgs")), "", "", Nothing, "", Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing)


                    list.Add(cust)

                End While
                ' This follows the same close-then-return order as the other listing methods. Any
                ' exception before this point leaves the result as Nothing.
                rd.Close()
                Return list
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists export packages booked but not yet at the terminal, in the same row shape as
    ''' selectExportShipsideContainers.
    ''' </summary>
    Public Function selectExportPendingContainers() As ArrayList
        ' The reader is declared without a value. It is only used after ExecuteReader succeeds
        ' inside the If block.
        Dim rd As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectExportPendingContainers"

                    ' The procedure takes no parameters, and the columns it returns must include
                    ' every column read below, ApprovedPermits among them.
                    rd = .ExecuteReader
                End With
                Dim list As New ArrayList
                While rd.Read
                    ' This row construction is identical to selectExportShipsideContainers, so any
                    ' change to one should be mirrored in the other. Unguarded NULL columns again
                    ' fail the whole call, which then returns Nothing.
                    Dim cust As New package(CInt(rd("packageid")), New norrarix(CInt(rd("norrarixid")), New client(CInt(rd("clientid")), CStr(rd("clientname")), CStr(rd("clientaddress")), CStr(rd("clientcity")), "", CStr(rd("clientemail")), CStr(rd("clientphone")), "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0),
                                            "",
                                            New OceanMaster(CInt(rd("OceanMasterId")), CDate(rd("ETA")), CStr(rd("Voyage")), CInt(rd("NoOfUnits")), CStr(rd("BillOfLading")), CStr(rd("BookingNumber")), CDate(rd("SailingDate")), New port(CInt(rd("loadingportid")), CStr(rd("loadingport")), "", "", ""), New port(CInt(rd("PortOfDischargeId")), CStr(rd("dischargeport")), "", "", ""), New shippingline(0, CStr(rd("ShippinglineName")), "", "", "", "", "", "", "", "", Nothing, 12, 0), Nothing, CDec(rd("GrossWeight")), CDec(rd("volume")), Nothing, Nothing, IIf(rd("Status") Is DBNull.Value, " ", rd("Status")), New terminal(0, CStr(rd("loadingterminalName")), Nothing, ""), New vessel(0, CStr(rd("vesselName")), Nothing, "", "", "", "", ""), CStr(rd("ContainerNumber")), Nothing, Nothing, CStr(rd("Direction")), CStr(rd("sealnumber")), Nothing, CStr(rd("cepsrotation")), Nothing, Nothing, Nothing, CStr(rd("jobNumber")), CStr(rd("JobType")), CStr(rd("BoxFileNo")), Nothing, "", CStr(rd("ContainerMix")), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, New shipmentcontainer(CInt(rd("ContainerID")), Nothing, CStr(rd("ContainerNumber")), "", Nothing, CStr(rd("ContainerType")), "", CStr(rd("ContainerStatus")), Nothing, Nothing, New LogBook(CInt(rd("LogID")), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, True, "", Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, "", 1, Nothing), Nothing, Nothing, Nothing, New yardContainer(0, Nothing, Nothing, Nothing, Nothing, Nothing, CDate(rd("ExpectedDateOut")), Nothing, New yard(CInt(rd("YardID")), CStr(rd("YardName")), Nothing, "", Nothing), Nothing, "", Nothing, Nothing)), "", 7), CStr(rd("HouseBillOfLading")), Nothing, Nothing, "", CStr(rd("TrackingStatus")), Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, Nothing, Nothing, Nothing, CInt(rd("ApprovedPermits")), "", "", "", CBool(rd("Critical")), Nothing, CDate(rd("logDate")), Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing), Nothing, CStr(rd("description")), IIf(rd("packagetype") Is DBNull.Value, "", rd("packagetype")), "", IIf(rd("NoOfPkgs") Is DBNull.Value, 0, rd("NoOfPkgs")), "", "", Nothing, "", Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing)


                    list.Add(cust)

                End While
                ' The reader is closed before the list is returned. The Finally block then closes
                ' the connection.
                rd.Close()
                Return list
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Records the shortages of this port call package on estimate estimateid (0 takes them off
    ''' the estimate again).
    ''' </summary>
    Public Function editPortCallEstimate(ByVal estimateid As Integer) As Boolean
        ' The procedure takes the instance's packageid and Shortages, so both must be set on this
        ' package before the call. The method returns True only after ExecuteNonQuery completes
        ' without throwing. It returns False if connect() fails or the procedure raises an error.
        Dim mySQLCommand As New MySqlCommand
        Try
            If connect() Then
                With mySQLCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editPortCallEstimate"
                    .Parameters.AddWithValue("ppackageid", Me.packageid)
                    .Parameters.AddWithValue("pestimateid", estimateid)
                    .Parameters.AddWithValue("pShortages", Me.Shortages)
                    ' ExecuteNonQuery's affected-row count is ignored, so True is returned even
                    ' when no row matched packageid.
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            ' The exception message is shown to the user in a message box. Execution then falls
            ' through to Return False once Finally has closed the connection.
            MsgBox(ex.Message)
        Finally
            ' As in the listing methods, the connection is closed only when it was assigned, which
            ' means connect() succeeded.
            If mySQLCommand.Connection IsNot Nothing Then mySQLCommand.Connection.Close()
            mySQLCommand.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' The transport bookings whose containers are still outside: client and phone, bill of
    ''' lading, container mix, discharge terminal and tracking status per row.
    ''' </summary>
    Public Function selectOutsideBookedContainers() As ArrayList
        ' The reader is assigned only when connect() succeeds. It is read and closed within that
        ' same If block.
        Dim rd As MySqlDataReader
        Dim cmd As New MySqlCommand
        ' The list is created before the Try block, so this method returns an empty list, not
        ' Nothing, when connect() fails. It returns the rows read so far when an exception
        ' interrupts the loop.
        Dim list As New ArrayList
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectOutsideBookedContainers"
                    rd = .ExecuteReader
                End With
                While rd.Read
                    ' The norrarix is built from its id alone. Its OceanMaster and tracking status
                    ' are assigned in the next two lines instead of being passed to the
                    ' constructor.
                    Dim hse As New norrarix(CInt(rd("norrarixid")))
                    ' Named optional arguments fill only the id, bill of lading, container mix and
                    ' discharge terminal. The terminal gets id 0 and carries just its name. A NULL
                    ' in billoflading, terminalname or ContainerMix throws and ends the read loop
                    ' early.
                    hse.oceanmaster = New OceanMaster(CInt(rd("oceanmasterid")), pbilloflading:=CStr(rd("billoflading")), pdischargeterminal:=New terminal(0, CStr(rd("terminalname"))), pContainerMix:=CStr(rd("ContainerMix")))
                    ' A NULL tracking status becomes an empty string, so callers can compare it
                    ' without a null check.
                    hse.trackingstatus = IIf(rd("trackingstatus") Is DBNull.Value, "", rd("trackingstatus"))
                    ' The client is built from its id and name only. Its phone is filled on the
                    ' next line, and the client's other members are left at whatever the short
                    ' constructor sets.
                    Dim pkg As New package(CInt(rd("packageid")), hse, New client(CInt(rd("clientid")), CStr(rd("clientname"))))
                    ' CStr on a NULL clientphone throws. The exception is swallowed, so the
                    ' remaining rows are dropped without notice.
                    pkg.client.phone = CStr(rd("clientphone"))
                    list.Add(pkg)
                End While
                rd.Close()
            End If
        Catch ex As Exception
        Finally
            ' The connection is closed only when it was assigned, then the command is disposed.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' This runs after Finally on every path, returning the list in whatever state it reached.
        Return list
    End Function

End Class
