' Loads ocean master shipment records from MySQL and returns them as untyped ArrayLists of
' OceanMaster objects: one set for the current user's expected list, one for an entry-date range,
' one for a consignee over a date range, plus a small delivery-count lookup. Every method follows
' the same sequence: open the shared connection with connect(), set up a command on _cn, read each
' row into a new OceanMaster (building nested port, shipping line, agent, terminal, vessel, user
' and container type objects from joined columns), close the reader and return the list. On any
' exception the message is shown in a message box and Nothing is returned. The Finally block
' always closes the connection and disposes the command, including after a successful Return.
Imports MySql.Data.MySqlClient


Partial Public Class OceanMaster

    ''' <summary>
    ''' Calls the selectmasterbyExpected stored procedure, filtered only by the current user's id,
    ''' and returns one fully built OceanMaster per row. Returns Nothing if connect() fails or any
    ''' row raises an exception.
    ''' </summary>
    Public Function selectmasterbyExpected() As ArrayList
        Dim rd As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            ' When connect() returns False, nothing is executed and control falls through to
            ' Return Nothing, so callers must handle Nothing separately from an empty list.
            If connect() Then
                With cmd
                    .Connection = _cn
                    ' With CommandType.StoredProcedure, CommandText is the procedure name, and
                    ' each parameter name must match a parameter declared by that procedure.
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterbyExpected"
                    ' user.userid is read when the call is made, so the results depend on
                    ' whichever user object is current at that moment.
                    .Parameters.AddWithValue("pUserID", user.userid)


                    ' The reader keeps _cn busy until rd.Close, so this connection cannot run
                    ' another command while rows are being read.
                    rd = .ExecuteReader
                    Dim allrecords As New ArrayList
                    Dim fl As OceanMaster
                    ' Zero rows leave the loop unentered, and an empty (non-Nothing) ArrayList is
                    ' returned.
                    While rd.Read
                        ' Only ShippinglineName, Shippinglineemail, Shippinglinepostcode, Status,
                        ' containertypecode, containertype and rotationdate are checked for
                        ' DBNull. Any other NULL column makes CInt/CStr/CDate/CDec throw, which
                        ' sends control to the Catch, so the whole call returns Nothing and rows
                        ' already read are discarded. A null name, postcode or status becomes a
                        ' single space, a null email or container code becomes "", and a null
                        ' rotationdate becomes today's date with no time part. For example, a row
                        ' with rotationdate NULL read on the 5th at 14:30 gets the 5th at 00:00.
                        fl = New OceanMaster(CInt(rd.Item("OceanMasterId")), CDate(rd.Item("ETA")),
                                             CStr(rd.Item("Voyage")), CInt(rd.Item("NoOfUnits")),
                                             CStr(rd.Item("BillOfLading")), CStr(rd.Item("BookingNumber")),
                                             CDate(rd.Item("SailingDate")), New port(CInt(rd.Item("loadingportid")), CStr(rd.Item("loadingport")),
                                             CStr(rd.Item("loadingportcode")), "", ""),
                                             New port(CInt(rd.Item("PortOfDischargeId")), CStr(rd.Item("dischargeport")),
                                             CStr(rd.Item("dischargeportcode")), "", ""),
                                            New shippingline(CInt(rd.Item("ShippingLineId")), CStr(IIf(rd.Item("ShippinglineName") Is DBNull.Value,
                                             " ", rd.Item("ShippinglineName"))), CStr(rd.Item("Shippinglineaddress")),
                                             CStr(rd.Item("Shippinglinecity")), CStr(IIf(rd.Item("Shippinglineemail") Is DBNull.Value,
                                             "", rd.Item("Shippinglineemail"))),
                                             CStr(rd.Item("Shippinglinephone")), CStr(IIf(rd.Item("Shippinglinepostcode") Is DBNull.Value,
                                             " ", rd.Item("Shippinglinepostcode"))),
                                             CStr(rd.Item("ShippinglineCarrierCode")),
                                             CStr(rd.Item("Shippinglinecountry")), "", Nothing, 12, 0D),
                                             New shippingagent(CInt(rd.Item("DestShipsAgId")), CStr(rd.Item("destshipsagname")), "", "", "", "", "", "", ""),
                                             CDec(rd.Item("GrossWeight")), CDec(rd.Item("volume")),
                                             New shippingagent(CInt(rd.Item("fagentid")), CStr(rd.Item("fshippingagentname")),
                                              CStr(rd.Item("fshippingagentaddress")), CStr(rd.Item("fshippingagentcity")), "",
                                              CStr(rd.Item("fshippingagentphone")), "", "", ""),
                                             New shippingagent(CInt(rd.Item("dAgentId")), CStr(rd.Item("dshippingagentname")), "", "", "", "", "", "", ""),
                                             CStr(IIf(rd.Item("Status") Is DBNull.Value, " ", rd.Item("Status"))),
                                        New terminal(CInt(rd.Item("loadingTerminalId")), CStr(rd.Item("loadingterminalName")), Nothing, ""),
                                        New vessel(CInt(rd.Item("VesselId")), CStr(rd.Item("vesselName")), Nothing, "", "", "", "", ""),
                                            CStr(rd.Item("ContainerNumber")),
                                             New User(CInt(rd.Item("UserId")), CStr(rd.Item("fullName")), CStr(rd.Item("UserName")), "", "", Nothing, "",
                                                      True, True, True, True, True, True,
                                                      False, False, False, False, False, False,
                                                      False, False, False, False, False, False,
                                                      False, False, False, False, False, False,
                                                      True, True, False, True, True,
                                                      False, False, False, False, False, False,
                                                      False, False, False, False, False, False),
                                             CDate(rd.Item("masterStamp")),
                                             CStr(rd.Item("Direction")), CStr(rd.Item("sealnumber")),
                                             New containertype(CInt(rd.Item("containertypeid")), CStr(rd.Item("containertypename")),
                                                               CStr(IIf(rd.Item("containertypecode") Is DBNull.Value, "", rd.Item("containertypecode"))),
                                            CStr(IIf(rd.Item("containertype") Is DBNull.Value, "", rd.Item("containertype")))),
                                            CStr(rd.Item("cepsrotation")),
                                             New port(CInt(rd.Item("transitportId")), CStr(rd.Item("transitportname")),
                                             CStr(rd.Item("transitportcode")), "", ""),
                                             New terminal(CInt(rd.Item("dischargeterminalid")), CStr(rd.Item("dischargeterminalname")), Nothing, CStr(rd.Item("dischargeterminalcode"))),
                                            CDate(IIf(rd.Item("rotationdate") Is DBNull.Value, Now.Date, rd.Item("rotationdate"))), CStr(rd.Item("jobNumber")),
                                            CStr(rd.Item("JobType")), CStr(rd.Item("BoxFileNo")),
                                            Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
                        ' Each row adds a new OceanMaster instance, so duplicate rows from the
                        ' procedure appear as separate, equal-looking entries.
                        allrecords.Add(fl)
                    End While
                    ' Closes the reader before returning; the Finally block then closes the
                    ' connection itself.
                    rd.Close()
                    Return allrecords
                End With
            End If
        Catch ex As Exception
            ' The error is reported to the user here instead of being rethrown, so a caller only
            ' sees Nothing.
            MsgBox(ex.Message)
        Finally
            ' Connection is Nothing if the exception happened before it was assigned, so it is
            ' checked first. Closing here also runs after the Return inside the Try.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() failed or an exception was caught.
        Return Nothing
    End Function
    ''' <summary>
    ''' Same row mapping as selectmasterbyExpected, but calls selectmasterbyentrydateresource with a
    ''' date range plus the current user's id. Whether the bounds are inclusive depends on the
    ''' procedure.
    ''' </summary>
    Public Function selectmasterbyEntryDateResource(datefrom As Date, dateto As Date) As ArrayList
        Dim rd As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterbyentrydateresource"
                    ' datefrom and dateto are passed as full Date values, including any time part.
                    ' Callers wanting whole days must set the times themselves.
                    .Parameters.AddWithValue("pdate1", datefrom)
                    .Parameters.AddWithValue("pdate2", dateto)
                    ' The user id is sent as a third parameter, so results are limited to what the
                    ' procedure allows for that user.
                    .Parameters.AddWithValue("pUserID", user.userid)


                    rd = .ExecuteReader
                    Dim allrecords As New ArrayList
                    Dim fl As OceanMaster
                    While rd.Read
                        ' Unlike selectmasterbyExpected, rotationdate is not read here and Nothing
                        ' is passed in its place. So these objects carry no rotation date, and the
                        ' rotationdate column is never touched even when it is NULL.
                        fl = New OceanMaster(CInt(rd.Item("OceanMasterId")), CDate(rd.Item("ETA")),
                                             CStr(rd.Item("Voyage")), CInt(rd.Item("NoOfUnits")),
                                             CStr(rd.Item("BillOfLading")), CStr(rd.Item("BookingNumber")),
                                             CDate(rd.Item("SailingDate")), New port(CInt(rd.Item("loadingportid")), CStr(rd.Item("loadingport")),
                                             CStr(rd.Item("loadingportcode")), "", ""),
                                             New port(CInt(rd.Item("PortOfDischargeId")), CStr(rd.Item("dischargeport")),
                                             CStr(rd.Item("dischargeportcode")), "", ""),
                                            New shippingline(CInt(rd.Item("ShippingLineId")), CStr(IIf(rd.Item("ShippinglineName") Is DBNull.Value,
                                             " ", rd.Item("ShippinglineName"))), CStr(rd.Item("Shippinglineaddress")),
                                             CStr(rd.Item("Shippinglinecity")), CStr(IIf(rd.Item("Shippinglineemail") Is DBNull.Value,
                                             "", rd.Item("Shippinglineemail"))),
                                             CStr(rd.Item("Shippinglinephone")), CStr(IIf(rd.Item("Shippinglinepostcode") Is DBNull.Value,
                                             " ", rd.Item("Shippinglinepostcode"))),
                                             CStr(rd.Item("ShippinglineCarrierCode")),
                                             CStr(rd.Item("Shippinglinecountry")), "", Nothing, 12, 0D),
                                             New shippingagent(CInt(rd.Item("DestShipsAgId")), CStr(rd.Item("destshipsagname")), "", "", "", "", "", "", ""),
                                             CDec(rd.Item("GrossWeight")), CDec(rd.Item("volume")),
                                             New shippingagent(CInt(rd.Item("fagentid")), CStr(rd.Item("fshippingagentname")),
                                              CStr(rd.Item("fshippingagentaddress")), CStr(rd.Item("fshippingagentcity")), "",
                                              CStr(rd.Item("fshippingagentphone")), "", "", ""),
                                             New shippingagent(CInt(rd.Item("dAgentId")), CStr(rd.Item("dshippingagentname")), "", "", "", "", "", "", ""),
                                             CStr(IIf(rd.Item("Status") Is DBNull.Value, " ", rd.Item("Status"))),
                                        New terminal(CInt(rd.Item("loadingTerminalId")), CStr(rd.Item("loadingterminalName")), Nothing, ""),
                                        New vessel(CInt(rd.Item("VesselId")), CStr(rd.Item("vesselName")), Nothing, "", "", "", "", ""),
                                            CStr(rd.Item("ContainerNumber")),
                                             New User(CInt(rd.Item("UserId")), CStr(rd.Item("fullName")), CStr(rd.Item("UserName")), "", "", Nothing, "",
                                                      True, True, True, True, True, True,
                                                      False, False, False, False, False, False,
                                                      False, False, False, False, False, False,
                                                      False, False, False, False, False, False,
                                                      True, True, False, True, True,
                                                      False, False, False, False, False, False,
                                                      False, False, False, False, False, False),
                                             CDate(rd.Item("masterStamp")),
                                             CStr(rd.Item("Direction")), CStr(rd.Item("sealnumber")),
                                             New containertype(CInt(rd.Item("containertypeid")), CStr(rd.Item("containertypename")),
                                                               CStr(IIf(rd.Item("containertypecode") Is DBNull.Value, "", rd.Item("containertypecode"))),
                                            CStr(IIf(rd.Item("containertype") Is DBNull.Value, "", rd.Item("containertype")))),
                                            CStr(rd.Item("cepsrotation")),
                                             New port(CInt(rd.Item("transitportId")), CStr(rd.Item("transitportname")),
                                             CStr(rd.Item("transitportcode")), "", ""),
                                             New terminal(CInt(rd.Item("dischargeterminalid")), CStr(rd.Item("dischargeterminalname")), Nothing, CStr(rd.Item("dischargeterminalcode"))),
                                            Nothing, CStr(rd.Item("jobNumber")),
                                            CStr(rd.Item("JobType")), CStr(rd.Item("BoxFileNo")),
                                            Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
                        allrecords.Add(fl)
                    End While
                    rd.Close()
                    Return allrecords
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Reads the unit count, rotation and delivered/left container counts for the single master
    ''' whose id is in this object's oceanmasterid, returning them in a list of lightweight
    ''' OceanMaster objects. The id must be set before calling; with no matching row the list is
    ''' empty.
    ''' </summary>
    Public Function selectContainersDelivered() As ArrayList
        Dim rd As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    ' Unlike the other methods, this one runs inline SQL, with the id bound
                    ' through the @oceanmasterid parameter instead of being concatenated into the
                    ' text.
                    .CommandType = CommandType.Text
                    .CommandText = "select NoOfUnits,CepsRotation,ContainersDelivered,ContainersLeft from oceanmasters where oceanmasterid = @oceanmasterid"
                    ' oceanmasterid is taken from the instance this method is called on, not from
                    ' an argument.
                    .Parameters.AddWithValue("@oceanmasterid", oceanmasterid)


                    rd = .ExecuteReader
                    Dim allrecords As New ArrayList
                    Dim fl As OceanMaster
                    While rd.Read
                        ' Only NoOfUnits, CepsRotation, ContainersDelivered and ContainersLeft
                        ' come from the row. Every other argument is Nothing, "", 0 or False, and
                        ' status is fixed to "Expected", so callers should read only those four
                        ' values. A NULL in ContainersDelivered or ContainersLeft makes CInt
                        ' throw, and the call returns Nothing.
                        fl = New OceanMaster(Nothing, Nothing, "", CInt(rd.Item("NoOfUnits")), "",
                                                "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, CStr(rd.Item("CepsRotation")),
                                                Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False,
                                                CInt(rd.Item("ContainersDelivered")), CInt(rd.Item("ContainersLeft")),
                                                False, 0, 0, Nothing, False, Nothing, "", 7)
                        ' oceanmasterid is expected to identify one master, so this list normally
                        ' holds zero or one entry; it would hold more only if the table allowed
                        ' duplicate ids.
                        allrecords.Add(fl)
                    End While
                    rd.Close()
                    Return allrecords
                End With
            End If
        Catch ex As Exception
            ' As elsewhere, the failure is shown to the user and the method then returns Nothing.
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Calls selectmasterbyconsigneeresource for one client id over a date range, mapping rows
    ''' exactly like selectmasterbyEntryDateResource. No user id is sent, so results are not
    ''' narrowed by the current user here.
    ''' </summary>
    Public Function selectmasterbyConsigneeResource(datefrom As Date, dateto As Date, clid As Integer) As ArrayList
        Dim rd As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterbyconsigneeresource"
                    ' clid is passed unchecked; an id with no matching client just yields an empty
                    ' list, provided the procedure returns no rows.
                    .Parameters.AddWithValue("pClientID", clid)
                    .Parameters.AddWithValue("pdate1", datefrom)
                    .Parameters.AddWithValue("pdate2", dateto)


                    rd = .ExecuteReader
                    Dim allrecords As New ArrayList
                    Dim fl As OceanMaster
                    While rd.Read
                        ' rotationdate is again replaced by Nothing. All other fields, including
                        ' the same DBNull substitutions and the hard-coded User flags, follow the
                        ' same layout as the other two full-row methods. A change to one mapping
                        ' usually needs to be repeated in all three.
                        fl = New OceanMaster(CInt(rd.Item("OceanMasterId")), CDate(rd.Item("ETA")),
                                             CStr(rd.Item("Voyage")), CInt(rd.Item("NoOfUnits")),
                                             CStr(rd.Item("BillOfLading")), CStr(rd.Item("BookingNumber")),
                                             CDate(rd.Item("SailingDate")), New port(CInt(rd.Item("loadingportid")), CStr(rd.Item("loadingport")),
                                             CStr(rd.Item("loadingportcode")), "", ""),
                                             New port(CInt(rd.Item("PortOfDischargeId")), CStr(rd.Item("dischargeport")),
                                             CStr(rd.Item("dischargeportcode")), "", ""),
                                            New shippingline(CInt(rd.Item("ShippingLineId")), CStr(IIf(rd.Item("ShippinglineName") Is DBNull.Value,
                                             " ", rd.Item("ShippinglineName"))), CStr(rd.Item("Shippinglineaddress")),
                                             CStr(rd.Item("Shippinglinecity")), CStr(IIf(rd.Item("Shippinglineemail") Is DBNull.Value,
                                             "", rd.Item("Shippinglineemail"))),
                                             CStr(rd.Item("Shippinglinephone")), CStr(IIf(rd.Item("Shippinglinepostcode") Is DBNull.Value,
                                             " ", rd.Item("Shippinglinepostcode"))),
                                             CStr(rd.Item("ShippinglineCarrierCode")),
                                             CStr(rd.Item("Shippinglinecountry")), "", Nothing, 12, 0D),
                                             New shippingagent(CInt(rd.Item("DestShipsAgId")), CStr(rd.Item("destshipsagname")), "", "", "", "", "", "", ""),
                                             CDec(rd.Item("GrossWeight")), CDec(rd.Item("volume")),
                                             New shippingagent(CInt(rd.Item("fagentid")), CStr(rd.Item("fshippingagentname")),
                                              CStr(rd.Item("fshippingagentaddress")), CStr(rd.Item("fshippingagentcity")), "",
                                              CStr(rd.Item("fshippingagentphone")), "", "", ""),
                                             New shippingagent(CInt(rd.Item("dAgentId")), CStr(rd.Item("dshippingagentname")), "", "", "", "", "", "", ""),
                                             CStr(IIf(rd.Item("Status") Is DBNull.Value, " ", rd.Item("Status"))),
                                        New terminal(CInt(rd.Item("loadingTerminalId")), CStr(rd.Item("loadingterminalName")), Nothing, ""),
                                        New vessel(CInt(rd.Item("VesselId")), CStr(rd.Item("vesselName")), Nothing, "", "", "", "", ""),
                                            CStr(rd.Item("ContainerNumber")),
                                             New User(CInt(rd.Item("UserId")), CStr(rd.Item("fullName")), CStr(rd.Item("UserName")), "", "", Nothing, "",
                                                      True, True, True, True, True, True,
                                                      False, False, False, False, False, False,
                                                      False, False, False, False, False, False,
                                                      False, False, False, False, False, False,
                                                      True, True, False, True, True,
                                                      False, False, False, False, False, False,
                                                      False, False, False, False, False, False),
                                             CDate(rd.Item("masterStamp")),
                                             CStr(rd.Item("Direction")), CStr(rd.Item("sealnumber")),
                                             New containertype(CInt(rd.Item("containertypeid")), CStr(rd.Item("containertypename")),
                                                               CStr(IIf(rd.Item("containertypecode") Is DBNull.Value, "", rd.Item("containertypecode"))),
                                            CStr(IIf(rd.Item("containertype") Is DBNull.Value, "", rd.Item("containertype")))),
                                            CStr(rd.Item("cepsrotation")),
                                             New port(CInt(rd.Item("transitportId")), CStr(rd.Item("transitportname")),
                                             CStr(rd.Item("transitportcode")), "", ""),
                                             New terminal(CInt(rd.Item("dischargeterminalid")), CStr(rd.Item("dischargeterminalname")), Nothing, CStr(rd.Item("dischargeterminalcode"))),
                                            Nothing, CStr(rd.Item("jobNumber")),
                                            CStr(rd.Item("JobType")), CStr(rd.Item("BoxFileNo")),
                                            Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
                        ' Rows are appended in the order the procedure returns them; no sorting is
                        ' applied here.
                        allrecords.Add(fl)
                    End While
                    rd.Close()
                    Return allrecords
                End With
            End If
        Catch ex As Exception
            ' Exceptions from the cast of any unguarded NULL column land here as well as
            ' connection and SQL errors.
            MsgBox(ex.Message)
        Finally
            ' Runs on both success and failure, so the shared connection is never left open by
            ' this method.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' A caller cannot tell a failed connection from a caught exception, since both end here
        ' with Nothing.
        Return Nothing
    End Function
End Class
