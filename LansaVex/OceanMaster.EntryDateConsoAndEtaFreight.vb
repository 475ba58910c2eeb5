' Loads ocean master records for a date range and direction by calling a MySQL stored procedure
' and turning each returned row into a new OceanMaster, with its ports, shipping line, agents,
' terminals, vessel, user and container type built from the same row. Both methods use the shared
' _cn after connect() succeeds, and each closes that connection in Finally, so every call stands
' alone. The consolidation query also sends the current user's id, while the freight query
' attaches a norrarix carrying only the client name. On any error a message box is shown and
' Nothing is returned, so callers must tell Nothing apart from an empty list.
Imports System.IO
Imports MySql.Data.MySqlClient

Partial Public Class OceanMaster

    ''' <summary>
    ''' Returns one OceanMaster per row from selectmasterbyentrydateConso, in the order the
    ''' procedure returns them, or Nothing if connecting or reading fails; an empty result gives an
    ''' empty ArrayList, not Nothing.
    ''' </summary>
    Public Function selectmasterbyentrydateConso(ByVal datefrom As Date, ByVal dateto As Date, ByVal dir As String) As ArrayList
        ' Created outside Try so the Finally block can always dispose it, even when connect()
        ' fails or throws.
        Dim cmd = New MySqlCommand()
        Try
            ' When connect() returns False no query runs and control falls through to Return
            ' Nothing at the end.
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterbyentrydateConso"
                    ' Parameter names must match the stored procedure's parameter names exactly,
                    ' since AddWithValue binds them by name for a StoredProcedure command.
                    .Parameters.AddWithValue("pdate1", datefrom)
                    .Parameters.AddWithValue("pdate2", dateto)
                    .Parameters.AddWithValue("pdirection", dir)
                    ' Unlike the freight query, this one also passes user.userid as pUserID, so
                    ' the procedure receives the current user along with the dates and direction.
                    .Parameters.AddWithValue("pUserID", user.userid)
                    ' The reader holds the connection until it is closed, which is why it is
                    ' closed before the Finally block closes the connection.
                    Dim reader = .ExecuteReader
                    Dim sta As New ArrayList
                    ' Column names here must match the procedure's result columns. Only
                    ' ShippinglineName, Shippinglinepostcode and Status (to " "),
                    ' Shippinglineemail, containertypecode and containertype (to "") and
                    ' rotationdate (to today's date) are guarded against NULL. Any other NULL
                    ' column makes CStr, CInt, CDate or CDec throw, which sends control to Catch
                    ' and discards rows already read.
                    While reader.Read = True
                        '20141223-add job type,box file no,declaration number,container mix,20ft,40ft, car & lcl
                        sta.Add(New OceanMaster(CInt(reader("OceanMasterId")), CDate(reader("ETA")), CStr(reader("Voyage")), CInt(reader("NoOfUnits")),
                                                CStr(reader("BillOfLading")), CStr(reader("BookingNumber")), CDate(reader("SailingDate")),
                                                New port(CInt(reader("loadingportid")), CStr(reader("loadingport")), CStr(reader("loadingportcode")), "", ""),
                                                New port(CInt(reader("PortOfDischargeId")), CStr(reader("dischargeport")), CStr(reader("dischargeportcode")), "", ""),
                                                New shippingline(CInt(reader("ShippingLineId")), CStr(IIf(reader("ShippinglineName") Is DBNull.Value, " ", reader("ShippinglineName"))), CStr(reader("Shippinglineaddress")),
                                                                 CStr(reader("Shippinglinecity")), CStr(IIf(reader("Shippinglineemail") Is DBNull.Value, "", reader("Shippinglineemail"))),
                                                                 CStr(reader("Shippinglinephone")), CStr(IIf(reader("Shippinglinepostcode") Is DBNull.Value, " ", reader("Shippinglinepostcode"))),
                                                                 CStr(reader("ShippinglineCarrierCode")), CStr(reader("Shippinglinecountry")), "", Nothing, 12, 0D), New shippingagent(CInt(reader("DestShipsAgId")), CStr(reader("destshipsagname")), "", "", "", "", "", "", ""),
                                                CDec(reader("GrossWeight")), CDec(reader("volume")), New shippingagent(CInt(reader("fagentid")), CStr(reader("fshippingagentname")), CStr(reader("fshippingagentaddress")), CStr(reader("fshippingagentcity")), "", CStr(reader("fshippingagentphone")), "", "", ""),
                                                New shippingagent(CInt(reader("dAgentId")), CStr(reader("dshippingagentname")), "", "", "", "", "", "", ""), CStr(IIf(reader("Status") Is DBNull.Value, " ", reader("Status"))),
                                                New terminal(CInt(reader("loadingTerminalId")), CStr(reader("loadingterminalName")), Nothing, ""),
                                                New vessel(CInt(reader("VesselId")), CStr(reader("vesselName")), Nothing, "", "", "", "", ""),
                                                CStr(reader("ContainerNumber")),
                                                New User(CInt(reader("UserId")), CStr(reader("fullName")), CStr(reader("UserName")), "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False),
                                                CDate(reader("masterStamp")), CStr(reader("Direction")), CStr(reader("sealnumber")),
                                                New containertype(CInt(reader("containertypeid")), CStr(reader("containertypename")), CStr(IIf(reader("containertypecode") Is DBNull.Value, "", reader("containertypecode"))), CStr(IIf(reader("containertype") Is DBNull.Value, "", reader("containertype")))),
                                                CStr(reader("cepsrotation")),
                                                New port(CInt(reader("transitportId")), CStr(reader("transitportname")), CStr(reader("transitportcode")), "", ""),
                                                New terminal(CInt(reader("dischargeterminalid")), CStr(reader("dischargeterminalname")), Nothing, CStr(reader("dischargeterminalcode"))), CDate(IIf(reader("rotationdate") Is DBNull.Value, Now.Date, reader("rotationdate"))), CStr(reader("jobNumber")), CStr(reader("JobType")), CStr(reader("BoxFileNo")), Nothing, CStr(reader("DeclarationNumber")), CStr(reader("ContainerMix")), CInt(reader("20FT")), CInt(reader("40FT")), CInt(reader("CAR_LCL")), False, 0, 0, CBool(reader("AirFreight")), CInt(reader("LCL")), CInt(reader("FCL")), New dept(0, CStr(reader("deptName")), Nothing), CBool(reader("Estimate")), Nothing, "", CInt(reader("FreeDays"))))
                    End While
                    ' Return inside Try still runs Finally, so the connection is closed after this
                    ' list is handed back.
                    reader.Close()
                    Return sta
                End With
            End If
        Catch ex As Exception
            ' The exception is shown to the user and not rethrown, so the caller only sees
            ' Nothing.
            MsgBox(ex.Message)
        Finally
            ' Connection is only set once connect() succeeds, so this check avoids touching a
            ' missing connection when connect() returned False or threw.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returned False or an exception was caught.
        Return Nothing
    End Function

    ''' <summary>
    ''' Same pattern as selectmasterbyentrydateConso but runs selectmasterbyetaFreight, sends no
    ''' user id, and builds each OceanMaster with a norrarix holding the row's client name.
    ''' </summary>
    Public Function selectmasterbyetaFreight(ByVal datefrom As Date, ByVal dateto As Date, ByVal dir As String) As ArrayList
        ' Kept outside Try so Finally can dispose it on every path.
        Dim cmd = New MySqlCommand()
        Try
            ' A False result skips the query and the method returns Nothing.
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Only pdate1, pdate2 and pdirection are bound here, so the procedure must not
                    ' expect a pUserID parameter.
                    .CommandText = "selectmasterbyetaFreight"
                    .Parameters.AddWithValue("pdate1", datefrom)
                    .Parameters.AddWithValue("pdate2", dateto)
                    .Parameters.AddWithValue("pdirection", dir)
                    ' Closed before returning so that the connection closed in Finally has no open
                    ' reader on it.
                    Dim reader = .ExecuteReader
                    Dim sta As New ArrayList
                    ' Only clientname fills the attached norrarix and client. DeclarationNumber,
                    ' ContainerMix, the container counts, AirFreight, LCL, FCL, deptName, Estimate
                    ' and FreeDays are not read here; fixed values are passed instead, so code
                    ' using this list must not rely on them. The same NULL rule as the
                    ' consolidation list applies to the columns that are read.
                    While reader.Read = True
                        '20141223-add job type,box file no,declaration number,container mix,20ft,40ft, car & lcl
                        sta.Add(New OceanMaster(CInt(reader("OceanMasterId")), CDate(reader("ETA")), CStr(reader("Voyage")), CInt(reader("NoOfUnits")),
                                                CStr(reader("BillOfLading")), CStr(reader("BookingNumber")), CDate(reader("SailingDate")),
                                                New port(CInt(reader("loadingportid")), CStr(reader("loadingport")), CStr(reader("loadingportcode")), "", ""),
                                                New port(CInt(reader("PortOfDischargeId")), CStr(reader("dischargeport")), CStr(reader("dischargeportcode")), "", ""),
                                                New shippingline(CInt(reader("ShippingLineId")), CStr(IIf(reader("ShippinglineName") Is DBNull.Value, " ", reader("ShippinglineName"))), CStr(reader("Shippinglineaddress")),
                                                                 CStr(reader("Shippinglinecity")), CStr(IIf(reader("Shippinglineemail") Is DBNull.Value, "", reader("Shippinglineemail"))),
                                                                 CStr(reader("Shippinglinephone")), CStr(IIf(reader("Shippinglinepostcode") Is DBNull.Value, " ", reader("Shippinglinepostcode"))),
                                                                 CStr(reader("ShippinglineCarrierCode")), CStr(reader("Shippinglinecountry")), "", Nothing, 12, 0D), New shippingagent(CInt(reader("DestShipsAgId")), CStr(reader("destshipsagname")), "", "", "", "", "", "", ""),
                                                CDec(reader("GrossWeight")), CDec(reader("volume")), New shippingagent(CInt(reader("fagentid")), CStr(reader("fshippingagentname")), CStr(reader("fshippingagentaddress")), CStr(reader("fshippingagentcity")), "", CStr(reader("fshippingagentphone")), "", "", ""),
                                                New shippingagent(CInt(reader("dAgentId")), CStr(reader("dshippingagentname")), "", "", "", "", "", "", ""), CStr(IIf(reader("Status") Is DBNull.Value, " ", reader("Status"))),
                                                New terminal(CInt(reader("loadingTerminalId")), CStr(reader("loadingterminalName")), Nothing, ""),
                                                New vessel(CInt(reader("VesselId")), CStr(reader("vesselName")), Nothing, "", "", "", "", ""),
                                                CStr(reader("ContainerNumber")),
                                                New User(CInt(reader("UserId")), CStr(reader("fullName")), CStr(reader("UserName")), "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False),
                                                CDate(reader("masterStamp")), CStr(reader("Direction")), CStr(reader("sealnumber")),
                                                New containertype(CInt(reader("containertypeid")), CStr(reader("containertypename")), CStr(IIf(reader("containertypecode") Is DBNull.Value, "", reader("containertypecode"))), CStr(IIf(reader("containertype") Is DBNull.Value, "", reader("containertype")))),
                                                CStr(reader("cepsrotation")),
                                                New port(CInt(reader("transitportId")), CStr(reader("transitportname")), CStr(reader("transitportcode")), "", ""),
                                                New terminal(CInt(reader("dischargeterminalid")), CStr(reader("dischargeterminalname")), Nothing, CStr(reader("dischargeterminalcode"))), CDate(IIf(reader("rotationdate") Is DBNull.Value, Now.Date, reader("rotationdate"))), CStr(reader("jobNumber")), CStr(reader("JobType")), CStr(reader("BoxFileNo")),
                                                New norrarix(0, New client(0, CStr(reader("clientname")), "", "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Date.MinValue, 0D),
                                                               "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing),
                                                "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7))
                    End While
                    ' Closing here, before Return, leaves Finally free to close the connection
                    ' without an active reader.
                    reader.Close()
                    ' On success the list is returned and Finally still closes the connection and
                    ' disposes the command.
                    Return sta
                End With
            End If
        Catch ex As Exception
            ' Any failure, including a NULL in an unguarded column or a missing clientname column,
            ' ends up here and yields Nothing.
            MsgBox(ex.Message)
        Finally
            ' The connection is closed here rather than left open, so every call reconnects
            ' through connect().
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Only reached after connect() returned False or an exception was caught, never after a
        ' successful read.
        Return Nothing
    End Function
End Class
