' Loads groupage and pickup packages through stored procedures and turns each result row into a
' package object graph: a norrarix holding an OceanMaster (ports, shipping line, agents, vessel,
' master user, container type) and a trackingconsolidation, plus the client. Each method keeps the
' same order: connect() opens the shared _cn, a command bound to it runs the procedure, rows are
' read into a fresh ArrayList, the reader is closed, and the Finally block closes the connection
' and disposes the command. The two selectPickupItems overloads call the same procedure and differ
' only in whether pdatefrom and pdateto are sent. Constructor arguments that no column feeds are
' filled with Nothing, zeros, empty strings or fixed literals such as "PREPAID" and 7, so only the
' column-mapped fields carry data.
Imports MySql.Data.MySqlClient

Partial Public Class package


    ''' <summary>
    ''' Returns the groupage packages as an ArrayList of package objects, one per row of
    ''' selectGroupageItems. Callers must check for Nothing: it comes back when connect() fails or
    ''' when any exception is raised, while an empty list just means the procedure found no rows.
    ''' </summary>
    Public Function selectGroupageItems() As ArrayList
        ' The command is declared outside the Try so that the Finally block can reach it and
        ' dispose it on every path, including the early Return inside the Try.
        Dim cmd As New MySqlCommand
        ' dr is assigned only by ExecuteReader inside the With block. If connect() returns False
        ' or ExecuteReader throws, the code that reads from it never runs.
        Dim dr As MySqlDataReader
        ' The Catch below is empty, so any exception, whether it comes from the connection, the
        ' procedure or a cast in the row mapping, ends at the final Return Nothing with nothing
        ' logged or shown.
        Try


            ' Every call opens the shared _cn here, and the Finally block closes it again, so no
            ' connection stays open between calls.
            If connect() Then
                With cmd
                    ' The command reuses the class-level _cn instead of a connection of its own.
                    ' Because Finally closes cmd.Connection, this call also closes _cn for any
                    ' other member of the class that shares it.
                    .Connection = _cn
                    ' With StoredProcedure, CommandText is taken as a procedure name, not as SQL
                    ' text.
                    .CommandType = CommandType.StoredProcedure
                    ' No parameters are added, so the procedure is called with no arguments.
                    .CommandText = "selectGroupageItems"

                    ' While this reader is open it holds _cn, and MySQL Connector/NET will not run
                    ' another command on that connection until dr.Close.
                    dr = .ExecuteReader()
                End With

                ' The list is created only after the reader has opened. So an empty list can only
                ' come from a successful run that returned no rows, never from a failure.
                Dim lst As New ArrayList

                ' Each Read moves to the next row and returns False after the last one. With zero
                ' rows the loop body never runs, and the empty list is returned.
                While dr.Read()
                    ' This row mapping is repeated verbatim in both selectPickupItems overloads; a
                    ' change to a column or constructor argument has to be made in all three. Only
                    ' Status, containertype, rotationdate, packagetype, NoOfPkgs and Category are
                    ' checked for DBNull. A DBNull in any other column makes its cast throw, and
                    ' the Catch then discards the list already built, so one such row turns the
                    ' whole result into Nothing.
                    Dim package As New package(CInt(dr("packageid")),
                        New norrarix(CInt(dr("norrarixid")), Nothing, "",
                            New OceanMaster(CInt(dr("OceanMasterId")), CDate(dr("ETA")), CStr(dr("Voyage")),
                                CInt(dr("NoOfUnits")), CStr(dr("BillOfLading")), CStr(dr("BookingNumber")), CDate(dr("SailingDate")),
                                New port(CInt(dr("loadingportid")), CStr(dr("loadingport")), "", "", ""),
                                New port(0, CStr(dr("dischargeport")), "", "", ""),
                                New shippingline(0, CStr(dr("ShippinglineName")), "", "", "", "", "", "", "", "", Nothing, 12, 0D),
                                Nothing, CDec(dr("GrossWeight")), CDec(dr("volume")), New shippingagent(0, CStr(dr("Shipper")), "", "", "", "", "", "", ""),
                                New shippingagent(0, CStr(dr("dshippingagentname")), "", "", "", "", "", "", ""), CStr(IIf(dr("Status") Is DBNull.Value, " ", dr("Status"))),
                                Nothing, New vessel(0, CStr(dr("vesselName")), Nothing, "", "", "", "", ""), CStr(dr("ContainerNumber")),
                                New User(0, CStr(dr("masteruser")), "", "", "", Nothing, "", True, True, True, True, True, True,
                                         False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False,
                                         True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False),
                                CDate(dr("masterStamp")), CStr(dr("Direction")), CStr(dr("sealnumber")),
                                New containertype(0, CStr(dr("containertypename")), "", CStr(IIf(dr("containertype") Is DBNull.Value, "", dr("containertype")))),
                                CStr(dr("cepsrotation")), Nothing, Nothing, CDate(IIf(dr("rotationdate") Is DBNull.Value, Now.Date, dr("rotationdate"))),
                                CType(dr("jobNumber"), String), CType(dr("JobType"), String), CType(dr("BoxFileNo"), String), Nothing,
                                CType(dr("DeclarationNumber"), String), CType(dr("ContainerMix"), String),
                                0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7),
                            CType(dr("HouseBillOfLading"), String), 0D, 0D, "", CStr(dr("trackingstatus")),
                            Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "",
                            CBool(dr("Critical")), Nothing, CDate(dr("DateDocReceived")),
                            New trackingconsolidation(Nothing, Nothing, False, CDate(dr("DateDocReceived")), CBool(dr("ManifestSent")), Nothing, Nothing,
                                CBool(dr("InternalDORelease")), "", False, CBool(dr("AdminChargesPaid")), False, False, "", "", Nothing, "", False, "", Nothing, Nothing,
                                CType(dr("ConsoStatus"), String), False, False, Nothing, 0D, 0D, 0D, Nothing, Nothing, Nothing, 0D, False, "", Nothing),
                            "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing),
                        New client(CInt(dr("clientid")), CStr(dr("clientname")), CStr(dr("clientaddress")), CStr(dr("clientcity")), "", CStr(dr("clientemail")),
                            CStr(dr("clientphone")), "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Nothing, 0D),
                        CStr(dr("description")), CStr(IIf(dr("packagetype") Is DBNull.Value, "", dr("packagetype"))), "",
                        CInt(IIf(dr("NoOfPkgs") Is DBNull.Value, 0, dr("NoOfPkgs"))), "", "", 0D, "", CDate(Nothing),
                        CStr(IIf(dr("Category") Is DBNull.Value, "", dr("Category"))),
                        Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                        0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)
                    ' The local variable named package is a new object for each row, so every list
                    ' element is distinct. One failing row still stops the loop before Add.
                    lst.Add(package)
                End While
                ' The reader is closed before the return. The Finally block still runs after that
                ' return, so the connection is closed only after every row has been read into the
                ' list.
                dr.Close()
                ' lst is a new local on every call, so repeated calls never share or add to each
                ' other's results.
                Return lst
            End If
        Catch ex As Exception
        Finally
            ' This runs on success, on failure and after the early return above.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            ' Only the command is disposed here. _cn is closed but kept, and later calls pass it
            ' back through connect().
            cmd.Dispose()
        End Try
        ' This is reached only when connect() returned False or an exception was caught.
        Return Nothing
    End Function

    ''' <summary>
    ''' Runs SelectTrackingPickupItems with no parameters. It has the same row mapping and the same
    ''' contract: Nothing on failure, an empty list when there are no rows.
    ''' </summary>
    Public Function selectPickupItems() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try


            ' When connect() returns False, no command runs and control drops to the final Return
            ' Nothing.
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' This is the same procedure the dated overload calls, but here pdatefrom and
                    ' pdateto are not added at all.
                    .CommandText = "SelectTrackingPickupItems"
                    ' The reader keeps _cn busy until dr.Close below.
                    dr = .ExecuteReader()
                End With

                ' The list is built only after the reader opens, so an empty result means the
                ' procedure ran and returned no rows.
                Dim lst As New ArrayList

                While dr.Read()
                    ' DateDocReceived is read twice, once into the norrarix and once into the
                    ' trackingconsolidation, so both hold the same value. A NULL rotationdate
                    ' falls back to Now.Date, which is today at 00:00, so it reads as a real date
                    ' instead of a blank. NULL Status becomes a single space, NULL NoOfPkgs
                    ' becomes 0 and NULL Category becomes "". CDate(Nothing) passes the default
                    ' Date value. The discharge port gets id 0 even though the loading port keeps
                    ' loadingportid.
                    Dim package As New package(CInt(dr("packageid")),
                        New norrarix(CInt(dr("norrarixid")), Nothing, "",
                            New OceanMaster(CInt(dr("OceanMasterId")), CDate(dr("ETA")), CStr(dr("Voyage")),
                                CInt(dr("NoOfUnits")), CStr(dr("BillOfLading")), CStr(dr("BookingNumber")), CDate(dr("SailingDate")),
                                New port(CInt(dr("loadingportid")), CStr(dr("loadingport")), "", "", ""),
                                New port(0, CStr(dr("dischargeport")), "", "", ""),
                                New shippingline(0, CStr(dr("ShippinglineName")), "", "", "", "", "", "", "", "", Nothing, 12, 0D),
                                Nothing, CDec(dr("GrossWeight")), CDec(dr("volume")), New shippingagent(0, CStr(dr("Shipper")), "", "", "", "", "", "", ""),
                                New shippingagent(0, CStr(dr("dshippingagentname")), "", "", "", "", "", "", ""), CStr(IIf(dr("Status") Is DBNull.Value, " ", dr("Status"))),
                                Nothing, New vessel(0, CStr(dr("vesselName")), Nothing, "", "", "", "", ""), CStr(dr("ContainerNumber")),
                                New User(0, CStr(dr("masteruser")), "", "", "", Nothing, "", True, True, True, True, True, True,
                                         False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False,
                                         True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False),
                                CDate(dr("masterStamp")), CStr(dr("Direction")), CStr(dr("sealnumber")),
                                New containertype(0, CStr(dr("containertypename")), "", CStr(IIf(dr("containertype") Is DBNull.Value, "", dr("containertype")))),
                                CStr(dr("cepsrotation")), Nothing, Nothing, CDate(IIf(dr("rotationdate") Is DBNull.Value, Now.Date, dr("rotationdate"))),
                                CType(dr("jobNumber"), String), CType(dr("JobType"), String), CType(dr("BoxFileNo"), String), Nothing,
                                CType(dr("DeclarationNumber"), String), CType(dr("ContainerMix"), String),
                                0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7),
                            CType(dr("HouseBillOfLading"), String), 0D, 0D, "", CStr(dr("trackingstatus")),
                            Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "",
                            CBool(dr("Critical")), Nothing, CDate(dr("DateDocReceived")),
                            New trackingconsolidation(Nothing, Nothing, False, CDate(dr("DateDocReceived")), CBool(dr("ManifestSent")), Nothing, Nothing,
                                CBool(dr("InternalDORelease")), "", False, CBool(dr("AdminChargesPaid")), False, False, "", "", Nothing, "", False, "", Nothing, Nothing,
                                CType(dr("ConsoStatus"), String), False, False, Nothing, 0D, 0D, 0D, Nothing, Nothing, Nothing, 0D, False, "", Nothing),
                            "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing),
                        New client(CInt(dr("clientid")), CStr(dr("clientname")), CStr(dr("clientaddress")), CStr(dr("clientcity")), "", CStr(dr("clientemail")),
                            CStr(dr("clientphone")), "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Nothing, 0D),
                        CStr(dr("description")), CStr(IIf(dr("packagetype") Is DBNull.Value, "", dr("packagetype"))), "",
                        CInt(IIf(dr("NoOfPkgs") Is DBNull.Value, 0, dr("NoOfPkgs"))), "", "", 0D, "", CDate(Nothing),
                        CStr(IIf(dr("Category") Is DBNull.Value, "", dr("Category"))),
                        Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                        0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)
                    ' The rows keep the order in which the procedure returns them; nothing here
                    ' sorts or removes duplicates.
                    lst.Add(package)
                End While
                ' The reader is closed while the connection is still open. The Finally block
                ' closes the connection only afterwards.
                dr.Close()
                ' The Finally block runs after this Return, so the connection is closed once the
                ' list has been fully built.
                Return lst
            End If
        Catch ex As Exception
        Finally
            ' cmd.Connection is _cn whenever connect() succeeded. If the failure came before the
            ' With block, it is still Nothing and the Close is skipped.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            ' Disposing the command releases its parameters and reader binding. _cn itself is only
            ' closed.
            cmd.Dispose()
        End Try
        ' A caller that loops over this result with For Each without checking for Nothing first
        ' gets a NullReferenceException instead of an empty loop.
        Return Nothing
    End Function

    ''' <summary>
    ''' Date-bounded form of selectPickupItems, calling the same stored procedure. The two dates are
    ''' passed through unchanged, so whether the range is inclusive, and whether a time part on
    ''' datto matters, depends on the procedure.
    ''' </summary>
    Public Function selectPickupItems(datfrm As Date, datto As Date) As ArrayList
        ' The command is created before the Try so that the Finally block can dispose it however
        ' the method ends.
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try


            ' As in the overloads above, the procedure is only reached after connect() reports _cn
            ' usable.
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' It is the same procedure as the parameterless overload. Here both date
                    ' parameters are supplied.
                    .CommandText = "SelectTrackingPickupItems"
                    ' Connector/NET binds stored-procedure parameters by name, so these names must
                    ' match the procedure's declared parameters exactly.
                    .Parameters.AddWithValue("pdatefrom", datfrm)
                    ' datto is sent as the caller passed it, time part included. Any trimming of
                    ' the range, such as to whole days, has to happen in the caller or in the
                    ' procedure.
                    .Parameters.AddWithValue("pdateto", datto)
                    ' A mismatch between these parameter names and the procedure's declared ones
                    ' throws here, and the method then returns Nothing.
                    dr = .ExecuteReader()
                End With

                ' A new list is made on each call, so results from earlier date ranges never carry
                ' over.
                Dim lst As New ArrayList

                ' Rows are added in the order the procedure returns them. Any date ordering comes
                ' from the procedure.
                While dr.Read()
                    ' This is the same mapping as in the other two methods. A NULL in an unchecked
                    ' column such as DateDocReceived, masterStamp or ETA makes its CDate throw, so
                    ' a single such row in the range turns the whole result into Nothing.
                    Dim package As New package(CInt(dr("packageid")),
                        New norrarix(CInt(dr("norrarixid")), Nothing, "",
                            New OceanMaster(CInt(dr("OceanMasterId")), CDate(dr("ETA")), CStr(dr("Voyage")),
                                CInt(dr("NoOfUnits")), CStr(dr("BillOfLading")), CStr(dr("BookingNumber")), CDate(dr("SailingDate")),
                                New port(CInt(dr("loadingportid")), CStr(dr("loadingport")), "", "", ""),
                                New port(0, CStr(dr("dischargeport")), "", "", ""),
                                New shippingline(0, CStr(dr("ShippinglineName")), "", "", "", "", "", "", "", "", Nothing, 12, 0D),
                                Nothing, CDec(dr("GrossWeight")), CDec(dr("volume")), New shippingagent(0, CStr(dr("Shipper")), "", "", "", "", "", "", ""),
                                New shippingagent(0, CStr(dr("dshippingagentname")), "", "", "", "", "", "", ""), CStr(IIf(dr("Status") Is DBNull.Value, " ", dr("Status"))),
                                Nothing, New vessel(0, CStr(dr("vesselName")), Nothing, "", "", "", "", ""), CStr(dr("ContainerNumber")),
                                New User(0, CStr(dr("masteruser")), "", "", "", Nothing, "", True, True, True, True, True, True,
                                         False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False,
                                         True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False),
                                CDate(dr("masterStamp")), CStr(dr("Direction")), CStr(dr("sealnumber")),
                                New containertype(0, CStr(dr("containertypename")), "", CStr(IIf(dr("containertype") Is DBNull.Value, "", dr("containertype")))),
                                CStr(dr("cepsrotation")), Nothing, Nothing, CDate(IIf(dr("rotationdate") Is DBNull.Value, Now.Date, dr("rotationdate"))),
                                CType(dr("jobNumber"), String), CType(dr("JobType"), String), CType(dr("BoxFileNo"), String), Nothing,
                                CType(dr("DeclarationNumber"), String), CType(dr("ContainerMix"), String),
                                0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7),
                            CType(dr("HouseBillOfLading"), String), 0D, 0D, "", CStr(dr("trackingstatus")),
                            Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "",
                            CBool(dr("Critical")), Nothing, CDate(dr("DateDocReceived")),
                            New trackingconsolidation(Nothing, Nothing, False, CDate(dr("DateDocReceived")), CBool(dr("ManifestSent")), Nothing, Nothing,
                                CBool(dr("InternalDORelease")), "", False, CBool(dr("AdminChargesPaid")), False, False, "", "", Nothing, "", False, "", Nothing, Nothing,
                                CType(dr("ConsoStatus"), String), False, False, Nothing, 0D, 0D, 0D, Nothing, Nothing, Nothing, 0D, False, "", Nothing),
                            "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing),
                        New client(CInt(dr("clientid")), CStr(dr("clientname")), CStr(dr("clientaddress")), CStr(dr("clientcity")), "", CStr(dr("clientemail")),
                            CStr(dr("clientphone")), "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Nothing, 0D),
                        CStr(dr("description")), CStr(IIf(dr("packagetype") Is DBNull.Value, "", dr("packagetype"))), "",
                        CInt(IIf(dr("NoOfPkgs") Is DBNull.Value, 0, dr("NoOfPkgs"))), "", "", 0D, "", CDate(Nothing),
                        CStr(IIf(dr("Category") Is DBNull.Value, "", dr("Category"))),
                        Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                        0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)
                    ' Each row's package is appended only after its whole constructor call has
                    ' succeeded, so the list never holds a half-built package.
                    lst.Add(package)
                End While
                ' As in the other two methods, the reader is closed before returning, and the
                ' Finally block then closes the connection.
                dr.Close()
                ' The list is returned while still inside the Try. The connection is closed in
                ' Finally after this point.
                Return lst
            End If
        Catch ex As Exception
        Finally
            ' This closes the shared _cn on every exit path, so a later query must go through
            ' connect() again.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            ' Only the command is disposed. The reader was closed above, or was never opened.
            cmd.Dispose()
        End Try
        ' This is reached only when connect() returned False or an exception was swallowed.
        ' Callers must check for Nothing before using the list.
        Return Nothing
    End Function

End Class
