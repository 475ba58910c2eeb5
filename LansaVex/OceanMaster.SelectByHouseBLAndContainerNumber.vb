' Loads ocean master records from MySQL stored procedures, either by house bill of lading or by
' container number, direction and user ID. The two house-bill lookups differ only in the procedure
' they call. Each function gets a connection through connect() and the shared _cn field, runs its
' procedure, and turns every returned row into an OceanMaster. That OceanMaster is built from
' nested port, shippingline, shippingagent, terminal, vessel, User and containertype objects and
' collected in an ArrayList. A successful call returns that list, which is empty when no rows
' match; a failed connect() or any exception returns Nothing, and exceptions are shown in a
' message box instead of being thrown. Each Finally block closes the command's connection and
' disposes the command, so _cn is left closed once it has been assigned.
Imports MySql.Data.MySqlClient
Imports System
Partial Public Class OceanMaster

    ''' <summary>
    ''' Returns one OceanMaster per row of the selectmasterbyhblresource procedure for the given
    ''' house bill number. Callers must treat Nothing and an empty list differently: Nothing means
    ''' connect() failed or an exception was caught, while an empty ArrayList means the query ran
    ''' and matched nothing.
    ''' </summary>
    Public Function selectmasterbyConsigneeResource(ByVal hsebl As String) As ArrayList
        Dim cmd2 As New MySqlCommand
        Try
            ' The command is only wired to _cn after connect() succeeds; when it returns False the
            ' With block is skipped and execution falls through to the final Return Nothing.
            If connect() Then
                Dim master As OceanMaster
                With cmd2
                    .Connection = _cn
                    ' With CommandType.StoredProcedure, CommandText is the procedure name and
                    ' parameters are bound by name, so "phsebl" must match the parameter declared
                    ' by the procedure.
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterbyhblresource"
                    .Parameters.AddWithValue("phsebl", hsebl)
                    ' The reader holds the connection until rd.Close(); the loop below reads it
                    ' forward-only and makes one OceanMaster per row.
                    Dim rd As MySqlDataReader = .ExecuteReader

                    ' The list is created only after the query has run, so a result with no rows
                    ' still returns this empty list rather than Nothing.
                    Dim pi As New ArrayList
                    ' Parts not read from the row are literals: the User gets the same fixed list
                    ' of Boolean flags in all three functions. After the discharge terminal, this
                    ' variant passes Date.MinValue, empty strings, zeros, False, Nothing and a
                    ' final 7. At those same positions, selectmasterbycontainernumber reads
                    ' rotationdate, DeclarationNumber, ContainerMix, the 20FT/40FT/CAR_LCL counts,
                    ' AirFreight, DeptName, Estimate and FreeDays.
                    While rd.Read()
                        ' Arguments are positional, so their order must match the OceanMaster
                        ' constructor exactly. Columns wrapped in IIf(... Is DBNull.Value ...) get
                        ' a default: a null ShippinglineName, Shippinglinepostcode or Status
                        ' becomes a single space " ", while a null Shippinglineemail,
                        ' containertypecode or containertype becomes "". A DBNull in a column read
                        ' through CStr, CDate or CInt without that guard raises an exception,
                        ' which ends the whole call with Nothing rather than skipping the row. A
                        ' column name the procedure does not return also throws.
                        master = New OceanMaster(rd("OceanMasterId"), CDate(rd("ETA")), CStr(rd("Voyage")),
                                                     CInt(rd("NoOfUnits")), CStr(rd("BillOfLading")), CStr(rd("BookingNumber")),
                                                     CDate(rd("SailingDate")),
                                                     New port(rd("loadingportid"), CStr(rd("loadingport")), CStr(rd("loadingportcode")), "", ""),
                                                     New port(rd("PortOfDischargeId"), CStr(rd("dischargeport")), CStr(rd("dischargeportcode")), "", ""),
                                                 New shippingline(rd("ShippingLineId"), CStr(IIf(rd("ShippinglineName") Is DBNull.Value, " ", rd("ShippinglineName"))),
                                                                  rd("Shippinglineaddress"), rd("Shippinglinecity"), CStr(IIf(rd("Shippinglineemail") Is DBNull.Value, "", rd("Shippinglineemail"))), rd("Shippinglinephone"),
                                                                  CStr(IIf(rd("Shippinglinepostcode") Is DBNull.Value, " ", rd("Shippinglinepostcode"))), rd("ShippinglineCarrierCode"), rd("Shippinglinecountry"), "", Nothing, 12, 0),
                                                 New shippingagent(rd("DestShipsAgId"), rd("destshipsagname"), "", "", "", "", "", "", ""),
                                                                 rd("GrossWeight"), rd("volume"),
                                                                   New shippingagent(rd("fagentid"), rd("fshippingagentname"), rd("fshippingagentaddress"), rd("fshippingagentcity"), "", rd("fshippingagentphone"), "", "", ""),
                                                                  New shippingagent(rd("dAgentId"), rd("dshippingagentname"), "", "", "", "", "", "", ""),
                                                                  CStr(IIf(rd("Status") Is DBNull.Value, " ", rd("Status"))),
                                                                  New terminal(rd("loadingTerminalId"), rd("loadingterminalName"), Nothing, ""),
                                                                  New vessel(rd("VesselId"), rd("vesselName"), Nothing, "", "", "", "", ""), rd("ContainerNumber"),
                                                                   New User(rd("UserId"), rd("fullName"), rd("UserName"), "", "", Nothing, "",
                                                                            True, True, True, True, True, True,
                                                                            False, False, False, False, False, False, False, False, False,
                                                                            False, False, False, False, False, False, False, False, False,
                                                                            True, True, False, True, True,
                                                                            False, False, False, False, False, False, False, False, False, False, False, False),
                                                                  rd("masterStamp"),
                                                                  rd("Direction"), rd("sealnumber"),
                                                                    New containertype(rd("containertypeid"), rd("containertypename"), CStr(IIf(rd("containertypecode") Is DBNull.Value, "", rd("containertypecode"))),
                                                                                      CStr(IIf(rd("containertype") Is DBNull.Value, "", rd("containertype")))),
                                                                    rd("cepsrotation"),
                                                                    New port(rd("transitportId"), CStr(rd("transitportname")), CStr(rd("transitportcode")), "", ""),
                                                                   New terminal(rd("dischargeterminalid"), CStr(rd("dischargeterminalname")), Nothing, CStr(rd("dischargeterminalcode"))),
                                                                   Date.MinValue, CStr(rd("jobNumber")), CStr(rd("JobType")), CStr(rd("BoxFileNo")), Nothing,
                                                                   "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
                        pi.Add(master)
                    End While
                    ' The reader is closed before returning; because the Return sits inside the
                    ' Try, the Finally block still runs and closes the connection before the
                    ' caller receives the list.
                    rd.Close()

                    Return pi
                End With
            End If

        Catch ex As Exception
            ' The exception is shown with MsgBox and swallowed, so execution continues past End
            ' Try to Return Nothing and the caller never sees the exception itself.
            MsgBox(ex.Message)
        Finally
            ' The guard matters when connect() returned False: the command's Connection was never
            ' assigned and is still Nothing here. Otherwise it is _cn, which is closed at the end
            ' of every call that reached the With block.
            If cmd2.Connection IsNot Nothing Then cmd2.Connection.Close()
            cmd2.Dispose()


        End Try

        ' Reached only after a failed connect() or a caught exception; the success path returns
        ' from inside the With block.
        Return Nothing
    End Function


    ''' <summary>
    ''' Same query shape and row mapping as selectmasterbyConsigneeResource, but it calls the
    ''' selectmasterbyhblresourceClearing procedure. That procedure must therefore return the same
    ''' column names, since a missing column makes rd(...) throw and the call returns Nothing.
    ''' </summary>
    Public Function selectmasterbyConsigneeResourceClearing(ByVal hsebl As String) As ArrayList
        Dim cmd2 As New MySqlCommand
        Try
            If connect() Then
                Dim master As OceanMaster
                With cmd2
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Only the procedure name differs from the first function; the "phsebl"
                    ' parameter name is shared with it.
                    .CommandText = "selectmasterbyhblresourceClearing"
                    .Parameters.AddWithValue("phsebl", hsebl)
                    Dim rd As MySqlDataReader = .ExecuteReader

                    Dim pi As New ArrayList
                    While rd.Read()
                        ' Same positional mapping, DBNull defaults and literal tail arguments as
                        ' the first function. A change to the OceanMaster constructor signature
                        ' has to be made identically in all three functions.
                        master = New OceanMaster(rd("OceanMasterId"), CDate(rd("ETA")), CStr(rd("Voyage")),
                                                     CInt(rd("NoOfUnits")), CStr(rd("BillOfLading")), CStr(rd("BookingNumber")),
                                                     CDate(rd("SailingDate")),
                                                     New port(rd("loadingportid"), CStr(rd("loadingport")), CStr(rd("loadingportcode")), "", ""),
                                                     New port(rd("PortOfDischargeId"), CStr(rd("dischargeport")), CStr(rd("dischargeportcode")), "", ""),
                                                 New shippingline(rd("ShippingLineId"), CStr(IIf(rd("ShippinglineName") Is DBNull.Value, " ", rd("ShippinglineName"))),
                                                                  rd("Shippinglineaddress"), rd("Shippinglinecity"), CStr(IIf(rd("Shippinglineemail") Is DBNull.Value, "", rd("Shippinglineemail"))), rd("Shippinglinephone"),
                                                                  CStr(IIf(rd("Shippinglinepostcode") Is DBNull.Value, " ", rd("Shippinglinepostcode"))), rd("ShippinglineCarrierCode"), rd("Shippinglinecountry"), "", Nothing, 12, 0),
                                                 New shippingagent(rd("DestShipsAgId"), rd("destshipsagname"), "", "", "", "", "", "", ""),
                                                                 rd("GrossWeight"), rd("volume"),
                                                                   New shippingagent(rd("fagentid"), rd("fshippingagentname"), rd("fshippingagentaddress"), rd("fshippingagentcity"), "", rd("fshippingagentphone"), "", "", ""),
                                                                  New shippingagent(rd("dAgentId"), rd("dshippingagentname"), "", "", "", "", "", "", ""),
                                                                  CStr(IIf(rd("Status") Is DBNull.Value, " ", rd("Status"))),
                                                                  New terminal(rd("loadingTerminalId"), rd("loadingterminalName"), Nothing, ""),
                                                                  New vessel(rd("VesselId"), rd("vesselName"), Nothing, "", "", "", "", ""), rd("ContainerNumber"),
                                                                   New User(rd("UserId"), rd("fullName"), rd("UserName"), "", "", Nothing, "",
                                                                            True, True, True, True, True, True,
                                                                            False, False, False, False, False, False, False, False, False,
                                                                            False, False, False, False, False, False, False, False, False,
                                                                            True, True, False, True, True,
                                                                            False, False, False, False, False, False, False, False, False, False, False, False),
                                                                  rd("masterStamp"),
                                                                  rd("Direction"), rd("sealnumber"),
                                                                    New containertype(rd("containertypeid"), rd("containertypename"), CStr(IIf(rd("containertypecode") Is DBNull.Value, "", rd("containertypecode"))),
                                                                                      CStr(IIf(rd("containertype") Is DBNull.Value, "", rd("containertype")))),
                                                                    rd("cepsrotation"),
                                                                    New port(rd("transitportId"), CStr(rd("transitportname")), CStr(rd("transitportcode")), "", ""),
                                                                   New terminal(rd("dischargeterminalid"), CStr(rd("dischargeterminalname")), Nothing, CStr(rd("dischargeterminalcode"))),
                                                                   Date.MinValue, CStr(rd("jobNumber")), CStr(rd("JobType")), CStr(rd("BoxFileNo")), Nothing,
                                                                   "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
                        pi.Add(master)
                    End While
                    rd.Close()

                    Return pi
                End With
            End If

        Catch ex As Exception
            ' As above: the message box reports the error, nothing is rethrown, and the result is
            ' Nothing.
            MsgBox(ex.Message)
        Finally
            ' Connection is Nothing here only when connect() returned False, since it is assigned
            ' first inside the With block.
            If cmd2.Connection IsNot Nothing Then cmd2.Connection.Close()
            cmd2.Dispose()


        End Try

        Return Nothing
    End Function


    ''' <summary>
    ''' Looks up ocean masters by container number, passing the direction and user ID unchanged to
    ''' the selectmasterbycontainernumber procedure as pdirection and pUserID. No filtering on them
    ''' happens in this method. Unlike the house-bill lookups, it fills the rotation date,
    ''' declaration, container-count, air-freight, department, estimate and free-days arguments from
    ''' the row. It keeps the same contract: Nothing on failure and an empty list when no rows
    ''' match.
    ''' </summary>
    Public Function selectmasterbycontainernumber(ByVal containernumber As String, ByVal dir As String, ByVal usID As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure

                    .CommandText = "selectmasterbycontainernumber"
                    ' All three parameter names must match those declared by the procedure,
                    ' because stored procedure parameters are bound by name rather than by
                    ' position.
                    .Parameters.AddWithValue("pcontainernumber", containernumber)
                    .Parameters.AddWithValue("pdirection", dir)
                    .Parameters.AddWithValue("pUserID", usID)

                    Dim rd As MySqlDataReader = .ExecuteReader

                    ' As in the house-bill lookups, a query with no matching rows returns this
                    ' empty list.
                    Dim pi As New ArrayList

                    Dim bl As OceanMaster
                    While rd.Read()
                        ' A null rotationdate falls back to Now.Date, so such a row gets today's
                        ' date at midnight: a call made at 15:40 yields that same day at 00:00.
                        ' The house-bill lookups always pass Date.MinValue in that slot instead.
                        ' IIf evaluates both branches, so Now.Date is computed even when the
                        ' column has a value. The 20FT, 40FT, CAR_LCL, AirFreight, Estimate and
                        ' FreeDays columns go through CInt or CBool with no DBNull guard, so a
                        ' null in any of them ends the call with Nothing. The dept is built with
                        ' id 0 and only DeptName from the row.
                        bl = New OceanMaster(rd("OceanMasterId"), CDate(rd("ETA")), CStr(rd("Voyage")),
                                                     CInt(rd("NoOfUnits")), CStr(rd("BillOfLading")), CStr(rd("BookingNumber")),
                                                     CDate(rd("SailingDate")),
                                                     New port(rd("loadingportid"), CStr(rd("loadingport")), CStr(rd("loadingportcode")), "", ""),
                                                     New port(rd("PortOfDischargeId"), CStr(rd("dischargeport")), CStr(rd("dischargeportcode")), "", ""),
                                                 New shippingline(rd("ShippingLineId"), CStr(IIf(rd("ShippinglineName") Is DBNull.Value, " ", rd("ShippinglineName"))),
                                                                  rd("Shippinglineaddress"), rd("Shippinglinecity"), CStr(IIf(rd("Shippinglineemail") Is DBNull.Value, "", rd("Shippinglineemail"))), rd("Shippinglinephone"),
                                                                  CStr(IIf(rd("Shippinglinepostcode") Is DBNull.Value, " ", rd("Shippinglinepostcode"))), rd("ShippinglineCarrierCode"), rd("Shippinglinecountry"), "", Nothing, 12, 0),
                                                 New shippingagent(rd("DestShipsAgId"), rd("destshipsagname"), "", "", "", "", "", "", ""),
                                                                 rd("GrossWeight"), rd("volume"),
                                                                   New shippingagent(rd("fagentid"), rd("fshippingagentname"), rd("fshippingagentaddress"), rd("fshippingagentcity"), "", rd("fshippingagentphone"), "", "", ""),
                                                                  New shippingagent(rd("dAgentId"), rd("dshippingagentname"), "", "", "", "", "", "", ""),
                                                                  CStr(IIf(rd("Status") Is DBNull.Value, " ", rd("Status"))),
                                                                  New terminal(rd("loadingTerminalId"), rd("loadingterminalName"), Nothing, ""),
                                                                  New vessel(rd("VesselId"), rd("vesselName"), Nothing, "", "", "", "", ""), rd("ContainerNumber"),
                                                                   New User(rd("UserId"), rd("fullName"), rd("UserName"), "", "", Nothing, "",
                                                                            True, True, True, True, True, True,
                                                                            False, False, False, False, False, False, False, False, False,
                                                                            False, False, False, False, False, False, False, False, False,
                                                                            True, True, False, True, True,
                                                                            False, False, False, False, False, False, False, False, False, False, False, False),
                                                                  rd("masterStamp"),
                                                                  rd("Direction"),
                                                                 rd("sealnumber"),
                                                                    New containertype(rd("containertypeid"), rd("containertypename"), CStr(IIf(rd("containertypecode") Is DBNull.Value, "", rd("containertypecode"))),
                                                                                      CStr(IIf(rd("containertype") Is DBNull.Value, "", rd("containertype")))),
                                                                    rd("cepsrotation"),
                                                                    New port(rd("transitportId"), CStr(rd("transitportname")), CStr(rd("transitportcode")), "", ""),
                                                                   New terminal(rd("dischargeterminalid"), CStr(rd("dischargeterminalname")), Nothing, CStr(rd("dischargeterminalcode"))),
                                                                   CDate(IIf(rd("rotationdate") Is DBNull.Value, Now.Date, rd("rotationdate"))), CStr(rd("jobNumber")), CStr(rd("JobType")),
                                                              CStr(rd("BoxFileNo")), Nothing, CStr(rd("DeclarationNumber")), CStr(rd("ContainerMix")), CInt(rd("20FT")), CInt(rd("40FT")),
                                                              CInt(rd("CAR_LCL")), False, 0, 0, CBool(rd("AirFreight")), 0, 0,
                                                                    New dept(0, rd("DeptName"), Nothing), CBool(rd("Estimate")), Nothing, "", CInt(rd("FreeDays")))
                        pi.Add(bl)
                    End While


                    ' Closing the reader first leaves the connection free for the Finally block,
                    ' which runs before the list reaches the caller.
                    rd.Close()

                    Return pi
                End With
            End If
        Catch ex As Exception
            ' The error is shown in a message box and swallowed; control moves on to Return
            ' Nothing.
            MsgBox(ex.Message)
        Finally
            ' When connect() fails, cmd.Connection is still Nothing, so this check keeps the
            ' Finally block from throwing.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        ' Failure result, reached after a failed connect() or a caught exception; an empty
        ' ArrayList is never returned from here.
        Return Nothing
    End Function

End Class
