' Looks up ocean master shipment records through MySQL stored procedures, using the shared
' connection that connect() prepares in _cn. Two methods turn each returned row into a new
' OceanMaster, with nested port, shipping line, agent, terminal, vessel, user and container type
' objects, and collect them in an ArrayList; the third reads one status column for the current
' instance's oceanmasterid. Errors are shown in a message box instead of being thrown, and the
' caller gets Nothing. The Finally block closes the command's connection and disposes the command,
' so the connection is not left open after a call.
Imports MySql.Data.MySqlClient

Partial Public Class OceanMaster
    ''' <summary>
    ''' Passes datefrom, dateto and dir to the procedure as pdate1, pdate2 and pdirection. An empty
    ''' ArrayList means the query ran but matched no rows. Nothing means connect() returned False or
    ''' an exception was shown.
    ''' </summary>
    Public Function selectmasterbyEntryDateFreight(ByVal datefrom As Date, dateto As Date, dir As String) As ArrayList
        Dim sdr As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    ' Setting Connection only here also decides whether the Finally block has a
                    ' connection to close.
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterbyentrydateFreight"
                    .Parameters.AddWithValue("pdate1", datefrom)
                    .Parameters.AddWithValue("pdate2", dateto)
                    .Parameters.AddWithValue("pdirection", dir)
                    sdr = .ExecuteReader
                    Dim master As OceanMaster
                    Dim aList As New ArrayList
                    While sdr.Read
                        ' Columns are read by name, but the arguments are positional, so their
                        ' order must match the OceanMaster constructor exactly. Only some nullable
                        ' columns are guarded. ShippinglineName and Shippinglinepostcode fall back
                        ' to a single space, Shippinglineemail, containertypecode and
                        ' containertype fall back to "", Status falls back to " ", and a NULL
                        ' rotationdate becomes today's date. Other columns pass DBNull through as
                        ' they are. A NULL GrossWeight or volume makes CDec throw, which ends the
                        ' whole read in the Catch block.
                        master = New OceanMaster(sdr("OceanMasterId"), sdr("ETA"), sdr("Voyage"), sdr("NoOfUnits"), sdr("BillOfLading"), sdr("BookingNumber"), sdr("SailingDate"), New port(sdr("loadingportid"), sdr("loadingport"), sdr("loadingportcode"), "", ""),
                                                  New port(sdr("PortOfDischargeId"), sdr("dischargeport"), sdr("dischargeportcode"), "", ""), New shippingline(sdr("ShippingLineId"), IIf(sdr("ShippinglineName") Is DBNull.Value, " ", sdr("ShippinglineName")), sdr("Shippinglineaddress"), sdr("Shippinglinecity"), IIf(sdr("Shippinglineemail") Is DBNull.Value, "", sdr("Shippinglineemail")), sdr("Shippinglinephone"), IIf(sdr("Shippinglinepostcode") Is DBNull.Value, " ", sdr("Shippinglinepostcode")), sdr("ShippinglineCarrierCode"), sdr("Shippinglinecountry"), "", Nothing, 12, 0),
                                                  New shippingagent(sdr("DestShipsAgId"), sdr("destshipsagname"), "", "", "", "", "", "", ""), CDec(sdr("GrossWeight")), CDec(sdr("volume")),
                                                  New shippingagent(sdr("fagentid"), sdr("fshippingagentname"), sdr("fshippingagentaddress"), sdr("fshippingagentcity"), "", sdr("fshippingagentphone"), "", "", ""),
                                                  New shippingagent(sdr("dAgentId"), sdr("dshippingagentname"), "", "", "", "", "", "", ""), IIf(sdr("Status") Is DBNull.Value, " ", sdr("Status")), New terminal(sdr("loadingTerminalId"), sdr("loadingterminalName"), Nothing, ""), New vessel(sdr("VesselId"), sdr("vesselName"), Nothing, "", "", "", "", ""),
                                                  sdr("ContainerNumber"), New User(sdr("UserId"), sdr("fullName"), sdr("UserName"), "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), sdr("masterStamp"), sdr("Direction"), sdr("sealnumber"), New containertype(sdr("containertypeid"), sdr("containertypename"), IIf(sdr("containertypecode") Is DBNull.Value, "", sdr("containertypecode")), IIf(sdr("containertype") Is DBNull.Value, "", sdr("containertype"))),
                                                  sdr("cepsrotation"), New port(sdr("transitportId"), sdr("transitportname"), sdr("transitportcode"), "", ""), New terminal(sdr("dischargeterminalid"), sdr("dischargeterminalname"), Nothing, sdr("dischargeterminalcode")),
                                                  IIf(sdr("rotationdate") Is DBNull.Value, Now.Date(), sdr("rotationdate")), sdr("jobNumber"), sdr("JobType"), sdr("BoxFileNo"), New norrarix(0, New client(0, sdr("clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing), "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
                        ' The list keeps the row order the procedure returns.
                        aList.Add(master)
                    End While
                    ' The reader is closed before returning. The Finally block still runs after
                    ' this Return and then closes the connection.
                    sdr.Close()
                    Return aList
                End With
            End If
        Catch ex As Exception
            ' The exception is swallowed here. Control falls through to the final Return Nothing.
            MsgBox(ex.Message)
        Finally
            ' When connect() fails, Connection was never assigned and stays Nothing, so the close
            ' is skipped.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Reads the instance field oceanmasterid, so it must be called on an OceanMaster that already
    ''' holds its id. It returns "" when no row matches or the column is NULL. It returns Nothing
    ''' only on an error or a failed connect().
    ''' </summary>
    Public Function selectShipmentType() As String
        Dim cmd As New MySqlCommand
        Dim sdr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectShipmentType"
                    ' The id comes from this object's own state, not from a parameter.
                    .Parameters.AddWithValue("pmasterid", oceanmasterid)
                    Dim shipmentType As String = ""
                    sdr = .ExecuteReader
                    While sdr.Read
                        ' Each row overwrites the previous value, so the result comes from the
                        ' last row. For example, rows with ContainerStatus X and then NULL give
                        ' "", not X.
                        shipmentType = IIf(sdr("ContainerStatus") Is DBNull.Value, "", sdr("ContainerStatus"))
                    End While
                    sdr.Close()
                    Return shipmentType
                End With
            End If
        Catch ex As Exception
            ' The message box has no title. The caller can tell this error case from "no data",
            ' because it returns Nothing rather than "".
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returns False.
        Return Nothing
    End Function
    ''' <summary>
    ''' Same row-to-object mapping and return rules as the date-range lookup, matched by bill of
    ''' lading and direction. It also sends the current user's id.
    ''' </summary>
    Public Function selectmasterbybilloflading(ByVal billoflading As String, dir As String) As ArrayList
        Dim sdr As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterbybilloflading"
                    .Parameters.AddWithValue("pbilloflading", billoflading)
                    .Parameters.AddWithValue("pdirection", dir)
                    ' Reads user.userid at call time. If user is Nothing, the
                    ' NullReferenceException is caught below and the method returns Nothing.
                    .Parameters.AddWithValue("pUserID", user.userid)
                    sdr = .ExecuteReader
                    Dim master As OceanMaster
                    Dim aList As New ArrayList
                    While sdr.Read
                        ' The trailing arguments differ from the date-range constructor call. Here
                        ' the norrarix argument is Nothing, while the date-range call builds one
                        ' holding only the client name. Keep both argument lists aligned with
                        ' their own procedure's columns.
                        master = New OceanMaster(sdr("OceanMasterId"), sdr("ETA"), sdr("Voyage"), sdr("NoOfUnits"), sdr("BillOfLading"), sdr("BookingNumber"), sdr("SailingDate"), New port(sdr("loadingportid"), sdr("loadingport"), sdr("loadingportcode"), "", ""),
                                                  New port(sdr("PortOfDischargeId"), sdr("dischargeport"), sdr("dischargeportcode"), "", ""), New shippingline(sdr("ShippingLineId"), IIf(sdr("ShippinglineName") Is DBNull.Value, " ", sdr("ShippinglineName")), sdr("Shippinglineaddress"), sdr("Shippinglinecity"), IIf(sdr("Shippinglineemail") Is DBNull.Value, "", sdr("Shippinglineemail")), sdr("Shippinglinephone"), IIf(sdr("Shippinglinepostcode") Is DBNull.Value, " ", sdr("Shippinglinepostcode")), sdr("ShippinglineCarrierCode"), sdr("Shippinglinecountry"), "", Nothing, 12, 0),
                                                  New shippingagent(sdr("DestShipsAgId"), sdr("destshipsagname"), "", "", "", "", "", "", ""), CDec(sdr("GrossWeight")), CDec(sdr("volume")),
                                                  New shippingagent(sdr("fagentid"), sdr("fshippingagentname"), sdr("fshippingagentaddress"), sdr("fshippingagentcity"), "", sdr("fshippingagentphone"), "", "", ""),
                                                  New shippingagent(sdr("dAgentId"), sdr("dshippingagentname"), "", "", "", "", "", "", ""), IIf(sdr("Status") Is DBNull.Value, " ", sdr("Status")), New terminal(sdr("loadingTerminalId"), sdr("loadingterminalName"), Nothing, ""), New vessel(sdr("VesselId"), sdr("vesselName"), Nothing, "", "", "", "", ""),
                                                  sdr("ContainerNumber"), New User(sdr("UserId"), sdr("fullName"), sdr("UserName"), "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), sdr("masterStamp"), sdr("Direction"), sdr("sealnumber"), New containertype(sdr("containertypeid"), sdr("containertypename"), IIf(sdr("containertypecode") Is DBNull.Value, "", sdr("containertypecode")), IIf(sdr("containertype") Is DBNull.Value, "", sdr("containertype"))),
                                                  sdr("cepsrotation"), New port(sdr("transitportId"), sdr("transitportname"), sdr("transitportcode"), "", ""), New terminal(sdr("dischargeterminalid"), sdr("dischargeterminalname"), Nothing, sdr("dischargeterminalcode")),
                                                  IIf(sdr("rotationdate") Is DBNull.Value, Now.Date(), sdr("rotationdate")), sdr("jobNumber"), sdr("JobType"), sdr("BoxFileNo"), Nothing, sdr("DeclarationNumber"), sdr("ContainerMix"), sdr("20FT"), sdr("40FT"), sdr("CAR_LCL"), False, 0, 0, sdr("AirFreight"), sdr("LCL"), sdr("FCL"), New dept(0, sdr("DeptName"), Nothing), sdr("Estimate"), Nothing, "", sdr("FreeDays"))
                        ' DeclarationNumber, ContainerMix, the 20FT, 40FT, CAR_LCL, AirFreight,
                        ' LCL and FCL flags, DeptName, Estimate and FreeDays are passed without
                        ' DBNull checks. Whether a NULL there is accepted depends on the
                        ' constructor's parameter types.
                        aList.Add(master)
                    End While
                    ' Closing the reader before the connection closes in Finally keeps the order
                    ' reader-then-connection.
                    sdr.Close()
                    Return aList
                End With
            End If
        Catch ex As Exception
            ' Like the date-range lookup, the error is only displayed. The caller must check for
            ' Nothing before using the list.
            MsgBox(ex.Message)
        Finally
            ' The connection is closed here on every path through the Try block, including the
            ' early Return of aList.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached when connect() fails or after an exception, so callers cannot tell those two
        ' cases apart.
        Return Nothing
    End Function

End Class
