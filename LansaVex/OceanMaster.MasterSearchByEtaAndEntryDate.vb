' Fetches ocean master records whose dates fall between two bounds for one direction, through
' MySQL stored procedures, and returns them as an ArrayList of fully built OceanMaster objects.
' Both functions follow the same sequence: call connect(), bind the two dates, the direction and
' the current user's id, stream rows through a reader, and turn each row into a master with its
' nested ports, shipping line, agents, terminals, vessel, user, container type and department.
' They differ only in the procedure called and in which count and free-days columns are read. Any
' failure shows a message box and yields Nothing, and the connection is closed in every case.
Imports MySql.Data.MySqlClient
Partial Public Class OceanMaster

    ''' <summary>
    ''' Returns an empty list when the procedure matches no rows, but Nothing when connect() fails
    ''' or any exception occurs, so callers must check for Nothing before using the result.
    ''' </summary>
    Function selectmasterbyetaConso(ByVal datefrom As Date, ByVal dateto As Date, ByVal dir As String) As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader

        Try
            ' When connect() returns False no command runs, and control falls through to the final
            ' Return Nothing.
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterbyetaConso"
                    .Parameters.AddWithValue("pdate1", datefrom)
                    .Parameters.AddWithValue("pdate2", dateto)
                    .Parameters.AddWithValue("pdirection", dir)
                    ' The logged-in user's id goes to the procedure alongside the date range and
                    ' direction, so the rows returned can depend on who is asking.
                    .Parameters.AddWithValue("pUserID", user.userid)

                    dr = .ExecuteReader

                    Dim mList As New ArrayList
                    Dim m As OceanMaster
                    ' Each row becomes one OceanMaster. Only some nullable columns are guarded:
                    ' ShippinglineName, Shippinglinepostcode and Status fall back to a single
                    ' space, Shippinglineemail, containertypecode and containertype fall back to
                    ' an empty string, and rotationdate falls back to today's date. A NULL in any
                    ' other column passed through CStr, CInt, CDate, CDec or CBool raises an
                    ' exception, which ends the whole call in the Catch.
                    While dr.Read

                        ' In this ETA version the two arguments after ContainerMix are fixed at 0,
                        ' the LCL and FCL columns are read after AirFreight, and the last argument
                        ' is always 7, whereas the entry-date version reads those values from
                        ' columns.
                        m = New OceanMaster(CInt(dr("OceanMasterId")), CDate(dr("ETA")), CStr(dr("Voyage")),
                                            CInt(dr("NoOfUnits")), CStr(dr("BillOfLading")), CStr(dr("BookingNumber")),
                                           CDate(dr("SailingDate")), New port(CInt(dr("loadingportid")), CStr(dr("loadingport")), CStr(dr("loadingportcode")), "", ""),
                                           New port(CInt(dr("PortOfDischargeId")), CStr(dr("dischargeport")), CStr(dr("dischargeportcode")), "", ""),
                                           New shippingline(CInt(dr("ShippingLineId")), CStr(IIf(dr("ShippinglineName") Is DBNull.Value, " ", dr("ShippinglineName"))),
                                             CStr(dr("Shippinglineaddress")), CStr(dr("Shippinglinecity")),
                                                    CStr(IIf(dr("Shippinglineemail") Is DBNull.Value, "", dr("Shippinglineemail"))), CStr(dr("Shippinglinephone")),
                                                    CStr(IIf(dr("Shippinglinepostcode") Is DBNull.Value, " ", dr("Shippinglinepostcode"))), CStr(dr("ShippinglineCarrierCode")), CStr(dr("Shippinglinecountry")), "", Nothing, 12, 0D),
                                           New shippingagent(dr("DestShipsAgId"), dr("destshipsagname"), "", "", "", "", "", "", ""), CDec(dr("GrossWeight")), CDec(dr("volume")),
                                           New shippingagent(dr("fagentid"), dr("fshippingagentname"), dr("fshippingagentaddress"), dr("fshippingagentcity"), "", dr("fshippingagentphone"), "", "", ""),
                                            New shippingagent(dr("dAgentId"), dr("dshippingagentname"), "", "", "", "", "", "", ""), CStr(IIf(dr("Status") Is DBNull.Value, " ", dr("Status"))),
                                              New terminal(dr("loadingTerminalId"), dr("loadingterminalName"), Nothing, ""), New vessel(dr("VesselId"), dr("vesselName"), Nothing, "", "", "", "", ""), CStr(dr("ContainerNumber")),
                                                       New User(dr("UserId"), dr("fullName"), dr("UserName"), "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), CDate(dr("masterStamp")), CStr(dr("Direction")), CStr(dr("sealnumber")),
                                               New containertype(dr("containertypeid"), dr("containertypename"), IIf(dr("containertypecode") Is DBNull.Value, "", dr("containertypecode")),
                                                                 IIf(dr("containertype") Is DBNull.Value, "", dr("containertype"))), CStr(dr("cepsrotation")),
                                               New port(dr("transitportId"), dr("transitportname"), dr("transitportcode"), "", ""),
                                               New terminal(dr("dischargeterminalid"), dr("dischargeterminalname"), Nothing, dr("dischargeterminalcode")), IIf(dr("rotationdate") Is DBNull.Value, Now.Date, dr("rotationdate")),
                                               CStr(dr("jobNumber")), CStr(dr("JobType")), CStr(dr("BoxFileNo")), Nothing, CStr(dr("DeclarationNumber")), CStr(dr("ContainerMix")), 0, 0, CInt(dr("CAR_LCL")), False, 0, 0,
                                               CBool(dr("AirFreight")), CInt(dr("LCL")), CInt(dr("FCL")), New dept(0, dr("deptName"), Nothing), CBool(dr("Estimate")), Nothing, "", 7)

                        mList.Add(m)
                    End While
                    ' The reader is closed before returning. The Finally block still runs after
                    ' this Return, so the connection is also closed on success.
                    dr.Close()
                    Return (mList)
                End With
            End If

        Catch ex As Exception
            ' After the message is shown, execution continues past End Try to Return Nothing, so
            ' the caller receives no partial list.
            MsgBox(ex.Message)
        Finally
            ' cmd.Connection is set only after connect() succeeds, so this check skips the Close
            ' when no connection was assigned.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' This works like selectmasterbyetaConso with the same four parameters, but it calls the
    ''' selectmasterbyentrydate procedure, which selects masters by entry date rather than by ETA.
    ''' </summary>
    Function selectmasterbyEntryDate(ByVal datefrom As Date, ByVal dateto As Date, ByVal dir As String) As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader

        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterbyentrydate"
                    .Parameters.AddWithValue("pdate1", datefrom)
                    .Parameters.AddWithValue("pdate2", dateto)
                    .Parameters.AddWithValue("pdirection", dir)
                    .Parameters.AddWithValue("pUserID", user.userid)

                    dr = .ExecuteReader

                    Dim mList As New ArrayList
                    Dim m As OceanMaster
                    While dr.Read

                        ' Compared with the ETA version, this row mapping reads the 20FT and 40FT
                        ' counts from columns, passes 0 and 0 in place of the LCL and FCL columns,
                        ' and takes the last argument from the FreeDays column instead of the
                        ' fixed 7. For example, a row with 20FT = 2, 40FT = 1 and FreeDays = 14
                        ' yields a master built with 2, 1 and 14 where the ETA version would pass
                        ' 0, 0 and 7.
                        m = New OceanMaster(CInt(dr("OceanMasterId")), CDate(dr("ETA")), CStr(dr("Voyage")),
                                            CInt(dr("NoOfUnits")), CStr(dr("BillOfLading")), CStr(dr("BookingNumber")),
                                           CDate(dr("SailingDate")), New port(CInt(dr("loadingportid")), CStr(dr("loadingport")), CStr(dr("loadingportcode")), "", ""),
                                           New port(CInt(dr("PortOfDischargeId")), CStr(dr("dischargeport")), CStr(dr("dischargeportcode")), "", ""),
                                           New shippingline(CInt(dr("ShippingLineId")), CStr(IIf(dr("ShippinglineName") Is DBNull.Value, " ", dr("ShippinglineName"))),
                                             CStr(dr("Shippinglineaddress")), CStr(dr("Shippinglinecity")),
                                                    CStr(IIf(dr("Shippinglineemail") Is DBNull.Value, "", dr("Shippinglineemail"))), CStr(dr("Shippinglinephone")),
                                                    CStr(IIf(dr("Shippinglinepostcode") Is DBNull.Value, " ", dr("Shippinglinepostcode"))), CStr(dr("ShippinglineCarrierCode")), CStr(dr("Shippinglinecountry")), "", Nothing, 12, 0D),
                                           New shippingagent(dr("DestShipsAgId"), dr("destshipsagname"), "", "", "", "", "", "", ""), CDec(dr("GrossWeight")), CDec(dr("volume")),
                                           New shippingagent(dr("fagentid"), dr("fshippingagentname"), dr("fshippingagentaddress"), dr("fshippingagentcity"), "", dr("fshippingagentphone"), "", "", ""),
                                            New shippingagent(dr("dAgentId"), dr("dshippingagentname"), "", "", "", "", "", "", ""), CStr(IIf(dr("Status") Is DBNull.Value, " ", dr("Status"))),
                                              New terminal(dr("loadingTerminalId"), dr("loadingterminalName"), Nothing, ""), New vessel(dr("VesselId"), dr("vesselName"), Nothing, "", "", "", "", ""), CStr(dr("ContainerNumber")),
                                                       New User(dr("UserId"), dr("fullName"), dr("UserName"), "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), CDate(dr("masterStamp")), CStr(dr("Direction")), CStr(dr("sealnumber")),
                                               New containertype(dr("containertypeid"), dr("containertypename"), IIf(dr("containertypecode") Is DBNull.Value, "", dr("containertypecode")),
                                                                 IIf(dr("containertype") Is DBNull.Value, "", dr("containertype"))), CStr(dr("cepsrotation")),
                                               New port(dr("transitportId"), dr("transitportname"), dr("transitportcode"), "", ""),
                                               New terminal(dr("dischargeterminalid"), dr("dischargeterminalname"), Nothing, dr("dischargeterminalcode")), IIf(dr("rotationdate") Is DBNull.Value, Now.Date, dr("rotationdate")),
                                               CStr(dr("jobNumber")), CStr(dr("JobType")), CStr(dr("BoxFileNo")), Nothing, CStr(dr("DeclarationNumber")), CStr(dr("ContainerMix")), CInt(dr("20FT")), CInt(dr("40FT")), CInt(dr("CAR_LCL")), False, 0, 0,
                                               CBool(dr("AirFreight")), 0, 0, New dept(0, dr("DeptName"), Nothing), CBool(dr("Estimate")), Nothing, "", CInt(dr("FreeDays")))

                        mList.Add(m)
                    End While
                    ' The reader must be closed before the Finally block closes the connection it
                    ' reads from.
                    dr.Close()
                    Return (mList)

                End With
            End If

        Catch ex As Exception
            ' Errors are reported to the user here instead of being rethrown, so the caller sees
            ' only a Nothing result.
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' This is reached only when connect() returned False or an exception was caught, since the
        ' success path returns inside the With block.
        Return Nothing
    End Function


End Class
