' Each method here runs one MySQL stored procedure on the shared connection `_cn` and turns every
' result row into a fully built OceanMaster. Each OceanMaster holds nested port, shipping line,
' shipping agent, terminal, vessel, User, container type and, in two methods, dept objects.
' `connect()` must succeed before the command is bound to `_cn`. After the call the Finally block
' closes that same connection, so each call opens and closes it once. A successful query gives an
' ArrayList, which is empty when no rows match. A failed connect or any exception gives Nothing,
' and an exception is also shown to the user in a message box, so callers must test for Nothing
' before using the list.
Imports MySql.Data.MySqlClient
Partial Public Class OceanMaster
    ''' <summary>
    ''' Hides any inherited member of the same name rather than overriding it. Sends `pmasterid` to
    ''' "selectmasterbymasterid" and maps the rows the same way as the other two methods. Only the
    ''' columns it reads at the end of the constructor call differ.
    ''' </summary>
    Public Shadows Function selectbymasterid(pmasterid As Integer) As ArrayList
        ' The command is created outside the Try so that the Finally block can always dispose it,
        ' even when `connect()` fails.
        Dim cm As New MySqlCommand


        Try
            ' When `connect()` returns False, the code skips straight to Return Nothing, and
            ' `cm.Connection` stays unset.
            If connect() Then
                With cm
                    ' Binds to the field that `connect()` has just opened, so this assignment must
                    ' come after the `connect()` check.
                    .Connection = _cn
                    ' With StoredProcedure, CommandText is the procedure name rather than SQL
                    ' text, and parameters are matched by name.
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterbymasterid"
                    ' The name "pmasterid" must match the procedure's parameter name for the value
                    ' to bind.
                    .Parameters.AddWithValue("pmasterid", pmasterid)
                    ' The open reader keeps the connection busy until it is closed, so no other
                    ' command can use `_cn` during the loop.
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim list As New ArrayList

                    ' Each Read moves to the next row and returns False after the last one, so
                    ' zero rows leaves the list empty rather than Nothing.
                    Do While dr.Read = True
                        ' Arguments are matched by position to the OceanMaster constructor. Any
                        ' unguarded `CInt`, `CStr`, `CDate` or `CDec` on a DBNull column throws
                        ' InvalidCastException, which ends the whole call with Nothing. Only a few
                        ' columns get a DBNull fallback: ShippinglineName, postcode and Status
                        ' become a single space, and email and the container type fields become
                        ' "". The port objects receive the raw column objects without casts. The
                        ' final arguments are fixed blanks, zeros, Nothing and 7, where the other
                        ' two methods read DeclarationNumber through FreeDays from columns.
                        Dim mStr As New OceanMaster(CInt(dr("OceanMasterId")), CDate(dr("ETA")), CStr(dr("Voyage")),
                                                                      CInt(dr("NoOfUnits")), CStr(dr("BillOfLading")),
                                                                      CStr(dr("BookingNumber")), CDate(dr("SailingDate")),
                                                                      New port(dr("loadingportid"), dr("loadingport"), dr("loadingportcode"), "", ""), New port(dr("PortOfDischargeId"), dr("dischargeport"), dr("dischargeportcode"), "", ""),
                                                                        New shippingline(CInt(dr("ShippingLineId")), CStr(IIf(dr("ShippinglineName") Is DBNull.Value, " ", dr("ShippinglineName"))),
                                                                        CStr(dr("Shippinglineaddress")), CStr(dr("Shippinglinecity")),
                                               CStr(IIf(dr("Shippinglineemail") Is DBNull.Value, "", dr("Shippinglineemail"))),
                                               CStr(dr("Shippinglinephone")),
                                               CStr(IIf(dr("Shippinglinepostcode") Is DBNull.Value, " ", dr("Shippinglinepostcode"))),
                                               CStr(dr("ShippinglineCarrierCode")),
                                               CStr(dr("Shippinglinecountry")), "", Nothing, 12, 0), New shippingagent(CInt(dr("DestShipsAgId")), CStr(dr("destshipsagname")), "", "", "", "", "", "", ""), CDec(dr("GrossWeight")), CDec(dr("volume")),
                                                                                              New shippingagent(CInt(dr("fagentid")), CStr(dr("fshippingagentname")),
                                               CStr(dr("fshippingagentaddress")),
                                               CStr(dr("fshippingagentcity")), "", CStr(dr("fshippingagentphone")), "", "", ""), New shippingagent(CInt(dr("dAgentId")), CStr(dr("dshippingagentname")), "", "", "", "", "", "", ""), CStr(IIf(dr("Status") Is DBNull.Value, " ", dr("Status"))),
                                                                            New terminal(CInt(dr("loadingTerminalId")), dr("loadingterminalName"), Nothing, ""), New vessel(CInt(dr("VesselId")), CStr(dr("vesselName")), Nothing, "", "", "", "", ""), CStr(dr("ContainerNumber")),
                                                                            New User(CInt(dr("UserId")), CStr(dr("fullName")), CStr(dr("UserName")), "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), CDate(dr("masterStamp")), CStr(dr("Direction")), CStr(dr("sealnumber")),
                                                                            New containertype(CInt(dr("containertypeid")), CStr(dr("containertypename")), CStr(IIf(dr("containertypecode") Is DBNull.Value, "", dr("containertypecode"))), CStr(IIf(dr("containertype") Is DBNull.Value, "", dr("containertype")))),
                                                                            CStr(dr("cepsrotation")),
                                                                            New port(CInt(dr("transitportId")), dr("transitportname"), dr("transitportcode"), "", ""),
                                                                            New terminal(CInt(dr("dischargeterminalid")), dr("dischargeterminalname"), Nothing, CStr(dr("dischargeterminalcode"))),
                                                                            CDate(IIf(IIf(dr("rotationdate") Is DBNull.Value, Now.Date, dr("rotationdate")) Is DBNull.Value, Now.Date, IIf(dr("rotationdate") Is DBNull.Value, Now.Date, dr("rotationdate")))),
                                                                           CStr(dr("jobNumber")),
                                                                            CStr(dr("JobType")),
                                                                            CStr(dr("BoxFileNo")), Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)

                        ' Rows are appended in the order the procedure returns them, so any
                        ' sorting comes from the procedure.
                        list.Add(mStr)
                    Loop
                    ' The reader is closed here so that the Finally block only has to close the
                    ' connection on the normal path.
                    dr.Close()

                    ' Returning inside Try still runs the Finally block, so the connection is
                    ' already closed when the caller gets the list.
                    Return list

                End With
            End If
        Catch ex As Exception
            ' The message box blocks until the user dismisses it. Control then falls through to
            ' Return Nothing, so callers see no exception, only Nothing.
            MsgBox(ex.Message)
        Finally
            ' The guard matters because `Connection` is only set after `connect()` succeeds.
            ' Closing `_cn` here means the next call must open it again through `connect()`.
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            ' Dispose releases the command and its parameters. It runs whether the method returns
            ' a list or Nothing.
            cm.Dispose()
        End Try

        ' This line is reached only when `connect()` returned False or an exception was caught.
        Return Nothing
    End Function

    ''' <summary>
    ''' Selects masters by an ETA date range and a direction. It also passes the current user's id,
    ''' so the procedure can filter or scope rows by user.
    ''' </summary>
    Public Shadows Function selectmasterbyeta(datefrom As Date, dateto As Date, ByVal dir As String) As ArrayList
        ' Declared outside the Try for the same reason as in the first method, so Finally can
        ' dispose it on every path.
        Dim cm As New MySqlCommand


        Try
            ' A False result skips the query and returns Nothing, and Finally then leaves the
            ' unset connection alone.
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterbyeta"
                    ' `datefrom` and `dateto` are passed unchanged. Whether the range bounds
                    ' include their end points, and whether the time part counts, is decided by
                    ' the procedure.
                    .Parameters.AddWithValue("pdate1", datefrom)
                    .Parameters.AddWithValue("pdate2", dateto)
                    .Parameters.AddWithValue("pdirection", dir)
                    ' `user` must be set before this call. If it is Nothing, the resulting
                    ' NullReferenceException is caught, shown in the message box, and the method
                    ' returns Nothing.
                    .Parameters.AddWithValue("pUserID", user.userid)
                    ' The reader holds the connection until it is closed below.
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim list As New ArrayList

                    ' With no matching rows the loop body never runs, and the method returns an
                    ' empty list.
                    Do While dr.Read = True
                        ' Uses the same mapping as the first method, with two differences. First,
                        ' the rotation date uses a single fallback: a DBNull rotationdate becomes
                        ' today's date at midnight. For example, a call at 15:30 gives today
                        ' 00:00. Second, the tail arguments come from columns: DeclarationNumber,
                        ' ContainerMix, the 20FT, 40FT and CAR_LCL counts, DeptName (wrapped in a
                        ' dept with id 0), Estimate and FreeDays. The procedure's result set must
                        ' therefore include all of these columns, and none of them may be null, or
                        ' the cast throws.
                        Dim mStr As New OceanMaster(CInt(dr("OceanMasterId")), CDate(dr("ETA")), CStr(dr("Voyage")),
                                                                      CInt(dr("NoOfUnits")), CStr(dr("BillOfLading")),
                                                                      CStr(dr("BookingNumber")), CDate(dr("SailingDate")),
                                                                      New port(dr("loadingportid"), dr("loadingport"), dr("loadingportcode"), "", ""), New port(dr("PortOfDischargeId"), dr("dischargeport"), dr("dischargeportcode"), "", ""),
                                                                        New shippingline(CInt(dr("ShippingLineId")), CStr(IIf(dr("ShippinglineName") Is DBNull.Value, " ", dr("ShippinglineName"))),
                                                                        CStr(dr("Shippinglineaddress")), CStr(dr("Shippinglinecity")),
                                               CStr(IIf(dr("Shippinglineemail") Is DBNull.Value, "", dr("Shippinglineemail"))),
                                               CStr(dr("Shippinglinephone")),
                                               CStr(IIf(dr("Shippinglinepostcode") Is DBNull.Value, " ", dr("Shippinglinepostcode"))),
                                               CStr(dr("ShippinglineCarrierCode")),
                                               CStr(dr("Shippinglinecountry")), "", Nothing, 12, 0), New shippingagent(CInt(dr("DestShipsAgId")), CStr(dr("destshipsagname")), "", "", "", "", "", "", ""), CDec(dr("GrossWeight")), CDec(dr("volume")),
                                                                                              New shippingagent(CInt(dr("fagentid")), CStr(dr("fshippingagentname")),
                                               CStr(dr("fshippingagentaddress")),
                                               CStr(dr("fshippingagentcity")), "", CStr(dr("fshippingagentphone")), "", "", ""), New shippingagent(CInt(dr("dAgentId")), CStr(dr("dshippingagentname")), "", "", "", "", "", "", ""), CStr(IIf(dr("Status") Is DBNull.Value, " ", dr("Status"))),
                                                                            New terminal(CInt(dr("loadingTerminalId")), dr("loadingterminalName"), Nothing, ""), New vessel(CInt(dr("VesselId")), CStr(dr("vesselName")), Nothing, "", "", "", "", ""), CStr(dr("ContainerNumber")),
                                                                            New User(CInt(dr("UserId")), CStr(dr("fullName")), CStr(dr("UserName")), "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), CDate(dr("masterStamp")), CStr(dr("Direction")), CStr(dr("sealnumber")),
                                                                            New containertype(CInt(dr("containertypeid")), CStr(dr("containertypename")), CStr(IIf(dr("containertypecode") Is DBNull.Value, "", dr("containertypecode"))), CStr(IIf(dr("containertype") Is DBNull.Value, "", dr("containertype")))),
                                                                            CStr(dr("cepsrotation")),
                                                                            New port(CInt(dr("transitportId")), dr("transitportname"), dr("transitportcode"), "", ""),
                                                                            New terminal(CInt(dr("dischargeterminalid")), dr("dischargeterminalname"), Nothing, CStr(dr("dischargeterminalcode"))),
                                                                            CDate(IIf(dr("rotationdate") Is DBNull.Value, Now.Date, dr("rotationdate"))),
                                                                           CStr(dr("jobNumber")),
                                                                            CStr(dr("JobType")),
                                                                            CStr(dr("BoxFileNo")), Nothing, CStr(dr("DeclarationNumber")), CStr(dr("ContainerMix")),
                                                                            CInt(dr("20FT")), CInt(dr("40FT")), CInt(dr("CAR_LCL")), False, 0, 0, False, 0, 0, New dept(0, CStr(dr("DeptName")), Nothing), CBool(dr("Estimate")), Nothing, "", CInt(dr("FreeDays")))

                        ' Each fully built OceanMaster is added once per row, and duplicates
                        ' returned by the procedure are kept.
                        list.Add(mStr)
                    Loop
                    ' Closing the reader frees the connection before Finally closes it.
                    dr.Close()

                    ' The Finally block runs before this list reaches the caller.
                    Return list

                End With
            End If
        Catch ex As Exception
            ' Any failure during reading or mapping, including a DBNull cast, is reported here.
            ' Rows already read are discarded.
            MsgBox(ex.Message)
        Finally
            ' This closes the shared `_cn` only when the command was actually bound to it.
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try

        ' Callers get Nothing both when the connection is unavailable and when the query fails,
        ' and cannot tell the two cases apart.
        Return Nothing
    End Function
    ''' <summary>
    ''' Selects ex-warehousing entries by a date range only, with no direction or user parameter.
    ''' The rows are mapped into OceanMaster objects exactly as in `selectmasterbyeta`.
    ''' </summary>
    Public Shadows Function selectExWarehousingEntry(datefrom As Date, dateto As Date) As ArrayList
        ' Created before the Try so that Finally can dispose it on every path.
        Dim cm As New MySqlCommand


        Try
            ' On a failed connect this method also returns Nothing without querying.
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' The procedure must return the same column set as "selectmasterbyeta",
                    ' because the row mapping below reads the same columns.
                    .CommandText = "selectExWarehousingEntryByDate"
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    ' The parameter names "pdatefrom" and "pdateto" differ from the ETA
                    ' procedure's names and must match this procedure's parameter names.
                    .Parameters.AddWithValue("pdateto", dateto)
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim list As New ArrayList

                    Do While dr.Read = True
                        ' This constructor call is identical to the one in `selectmasterbyeta`. A
                        ' change to the OceanMaster constructor's parameter order or to the column
                        ' names needs the same edit in all three methods.
                        Dim mStr As New OceanMaster(CInt(dr("OceanMasterId")), CDate(dr("ETA")), CStr(dr("Voyage")),
                                                                      CInt(dr("NoOfUnits")), CStr(dr("BillOfLading")),
                                                                      CStr(dr("BookingNumber")), CDate(dr("SailingDate")),
                                                                      New port(dr("loadingportid"), dr("loadingport"), dr("loadingportcode"), "", ""), New port(dr("PortOfDischargeId"), dr("dischargeport"), dr("dischargeportcode"), "", ""),
                                                                        New shippingline(CInt(dr("ShippingLineId")), CStr(IIf(dr("ShippinglineName") Is DBNull.Value, " ", dr("ShippinglineName"))),
                                                                        CStr(dr("Shippinglineaddress")), CStr(dr("Shippinglinecity")),
                                               CStr(IIf(dr("Shippinglineemail") Is DBNull.Value, "", dr("Shippinglineemail"))),
                                               CStr(dr("Shippinglinephone")),
                                               CStr(IIf(dr("Shippinglinepostcode") Is DBNull.Value, " ", dr("Shippinglinepostcode"))),
                                               CStr(dr("ShippinglineCarrierCode")),
                                               CStr(dr("Shippinglinecountry")), "", Nothing, 12, 0), New shippingagent(CInt(dr("DestShipsAgId")), CStr(dr("destshipsagname")), "", "", "", "", "", "", ""), CDec(dr("GrossWeight")), CDec(dr("volume")),
                                                                                              New shippingagent(CInt(dr("fagentid")), CStr(dr("fshippingagentname")),
                                               CStr(dr("fshippingagentaddress")),
                                               CStr(dr("fshippingagentcity")), "", CStr(dr("fshippingagentphone")), "", "", ""), New shippingagent(CInt(dr("dAgentId")), CStr(dr("dshippingagentname")), "", "", "", "", "", "", ""), CStr(IIf(dr("Status") Is DBNull.Value, " ", dr("Status"))),
                                                                            New terminal(CInt(dr("loadingTerminalId")), dr("loadingterminalName"), Nothing, ""), New vessel(CInt(dr("VesselId")), CStr(dr("vesselName")), Nothing, "", "", "", "", ""), CStr(dr("ContainerNumber")),
                                                                            New User(CInt(dr("UserId")), CStr(dr("fullName")), CStr(dr("UserName")), "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), CDate(dr("masterStamp")), CStr(dr("Direction")), CStr(dr("sealnumber")),
                                                                            New containertype(CInt(dr("containertypeid")), CStr(dr("containertypename")), CStr(IIf(dr("containertypecode") Is DBNull.Value, "", dr("containertypecode"))), CStr(IIf(dr("containertype") Is DBNull.Value, "", dr("containertype")))),
                                                                            CStr(dr("cepsrotation")),
                                                                            New port(CInt(dr("transitportId")), dr("transitportname"), dr("transitportcode"), "", ""),
                                                                            New terminal(CInt(dr("dischargeterminalid")), dr("dischargeterminalname"), Nothing, CStr(dr("dischargeterminalcode"))),
                                                                            CDate(IIf(dr("rotationdate") Is DBNull.Value, Now.Date, dr("rotationdate"))),
                                                                           CStr(dr("jobNumber")),
                                                                            CStr(dr("JobType")),
                                                                            CStr(dr("BoxFileNo")), Nothing, CStr(dr("DeclarationNumber")), CStr(dr("ContainerMix")),
                                                                            CInt(dr("20FT")), CInt(dr("40FT")), CInt(dr("CAR_LCL")), False, 0, 0, False, 0, 0, New dept(0, CStr(dr("DeptName")), Nothing), CBool(dr("Estimate")), Nothing, "", CInt(dr("FreeDays")))

                        ' Rows are added in the order the procedure returns them.
                        list.Add(mStr)
                    Loop
                    ' The reader is closed before the connection is released in Finally.
                    dr.Close()

                    Return list

                End With
            End If
        Catch ex As Exception
            ' Errors are shown to the user and then turned into a Nothing result.
            MsgBox(ex.Message)
        Finally
            ' The guard skips the close when `connect()` failed and `Connection` was never
            ' assigned.
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try

        ' Reached only on a failed connect or a caught exception.
        Return Nothing
    End Function
End Class
