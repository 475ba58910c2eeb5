' Three query functions each run a stored procedure on the shared connection `_cn`. Each turns
' every returned row into a new OceanMaster, building the nested port, shippingline,
' shippingagent, terminal, vessel, User and containertype objects from named columns, and collects
' the results in an ArrayList. changeDirection writes this instance's direction back to the
' oceanmasters row with the same oceanmasterid. In every function connect() must return True
' before a command runs, and the Finally block closes the connection whether the work succeeds or
' fails. On an exception the message is shown in a message box, and the caller gets Nothing or
' False instead of a result.
Imports MySql.Data.MySqlClient

Partial Public Class OceanMaster

    ''' <summary>
    ''' Returns masters matching a document number and direction. The result is an empty list when
    ''' no rows match, and Nothing when the connection fails or any error occurs, so callers can
    ''' tell "no rows" from "failed" only by checking for Nothing.
    ''' </summary>
    Function selectmasterbyDocumentNoFreight(docNo As String, dir As String) As ArrayList


        Dim cmd As New MySqlCommand
        Try

            ' When connect() returns False, nothing inside runs and control drops to the final
            ' Return Nothing without any message.
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterbyDocumentNoFreight"
                    ' Parameter names must match the stored procedure's parameter names exactly,
                    ' because AddWithValue binds by name and infers the MySQL type from the .NET
                    ' value passed.
                    .Parameters.AddWithValue("pDocNo", docNo)
                    .Parameters.AddWithValue("pdirection", dir)


                    Dim dreader As MySqlDataReader = .ExecuteReader

                    Dim bl As OceanMaster
                    Dim ma As ArrayList = New ArrayList

                    While dreader.Read

                        ' Every column named here must exist in the procedure's result set, or the
                        ' indexer throws and the catch shows the message. Only the shipping line
                        ' name, email and postcode, Status, the container type code and type, and
                        ' rotationdate are checked for DBNull. Any other column is passed to its
                        ' constructor as read. A NULL rotationdate becomes today's date, so a row
                        ' with no rotation date appears to rotate today. The User and norrarix
                        ' objects are built with literal constants apart from the user id, full
                        ' name, user name and client name, with "PREPAID" fixed in the norrarix
                        ' call.
                        bl = New OceanMaster(dreader("OceanMasterId"), dreader("ETA"), dreader("Voyage"), dreader("NoOfUnits"), dreader("BillOfLading"), dreader("BookingNumber"), dreader("SailingDate"), New port(dreader("loadingportid"), dreader("loadingport"), dreader("loadingportcode"), "", ""), New port(dreader("PortOfDischargeId"), dreader("dischargeport"), dreader("dischargeportcode"), "", ""), New shippingline(dreader("ShippingLineId"), IIf(dreader("ShippinglineName") Is DBNull.Value, " ", dreader("ShippinglineName")), dreader("Shippinglineaddress"), dreader("Shippinglinecity"), IIf(dreader("Shippinglineemail") Is DBNull.Value, "", dreader("Shippinglineemail")), dreader("Shippinglinephone"), IIf(dreader("Shippinglinepostcode") Is DBNull.Value, " ", dreader("Shippinglinepostcode")), dreader("ShippinglineCarrierCode"), dreader("Shippinglinecountry"), "", Nothing, 12, 0), New shippingagent(dreader("DestShipsAgId"), dreader("destshipsagname"), "", "", "", "", "", "", ""), dreader("GrossWeight"), dreader("volume"), New shippingagent(dreader("fagentid"), dreader("fshippingagentname"), dreader("fshippingagentaddress"), dreader("fshippingagentcity"), "", dreader("fshippingagentphone"), "", "", ""), New shippingagent(dreader("dAgentId"), dreader("dshippingagentname"), "", "", "", "", "", "", ""), IIf(dreader("Status") Is DBNull.Value, " ", dreader("Status")), New terminal(dreader("loadingTerminalId"), dreader("loadingterminalName"), Nothing, ""), New vessel(dreader("VesselId"), dreader("vesselName"), Nothing, "", "", "", "", ""), dreader("ContainerNumber"), New User(dreader("UserId"), dreader("fullName"), dreader("UserName"), "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), dreader("masterStamp"), dreader("Direction"), dreader("sealnumber"), New containertype(dreader("containertypeid"), dreader("containertypename"), IIf(dreader("containertypecode") Is DBNull.Value, "", dreader("containertypecode")), IIf(dreader("containertype") Is DBNull.Value, "", dreader("containertype"))), dreader("cepsrotation"), New port(dreader("transitportId"), dreader("transitportname"), dreader("transitportcode"), "", ""), New terminal(dreader("dischargeterminalid"), dreader("dischargeterminalname"), Nothing, dreader("dischargeterminalcode")), IIf(dreader("rotationdate") Is DBNull.Value, Now.Date, dreader("rotationdate")), dreader("jobNumber"), dreader("JobType"), dreader("BoxFileNo"), New norrarix(0, New client(0, dreader("clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", #12:00:00 AM#, 0), "", Nothing, "", 0, 0, "", "", Nothing, #12:00:00 AM#, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, #12:00:00 AM#, #12:00:00 AM#, Nothing, "PREPAID", Nothing, Nothing, #12:00:00 AM#, "", "", "", Nothing, "", "", "", "", "", Nothing), "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
                        ' List order is exactly the order in which the stored procedure returns
                        ' rows; no sorting is done here.
                        ma.Add(bl)

                    End While

                    ' The reader is closed before returning, which ends its hold on the
                    ' connection. If an exception occurs mid-read, this line is skipped and only
                    ' the Finally block's connection close remains.
                    dreader.Close()


                    ' Returning from inside Try still runs Finally, so the connection is closed
                    ' and the command disposed after the list is complete.
                    Return ma


                End With
            End If
        Catch ex As Exception

            ' The error is shown to the user rather than rethrown, and execution continues to
            ' Return Nothing.
            MsgBox(ex.Message)

        Finally

            ' Closing cmd.Connection closes the shared _cn itself. The Nothing check covers the
            ' case where connect() returned False and the Connection property was never assigned.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try


        ' Reached only when connect() failed or an exception was caught.
        Return Nothing
    End Function

    ''' <summary>
    ''' Same row mapping as the document-number lookup, filtered only by bill of lading and without
    ''' a direction. Like that lookup, it returns an empty list for no matches and Nothing on
    ''' failure.
    ''' </summary>
    Function selectmasterbybillofladingfreight(billoflading As String) As ArrayList


        Dim cmd As New MySqlCommand
        Try

            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterbybillofladingfreight"
                    .Parameters.AddWithValue("pbilloflading", billoflading)


                    Dim dreader As MySqlDataReader = .ExecuteReader

                    Dim bl As OceanMaster
                    Dim ma As ArrayList = New ArrayList

                    While dreader.Read

                        ' Unlike the other two lookups, rotationdate is not read here and the
                        ' constructor receives Nothing in that position. The procedure's result
                        ' set therefore need not include that column.
                        bl = New OceanMaster(dreader("OceanMasterId"), dreader("ETA"), dreader("Voyage"), dreader("NoOfUnits"), dreader("BillOfLading"), dreader("BookingNumber"), dreader("SailingDate"), New port(dreader("loadingportid"), dreader("loadingport"), dreader("loadingportcode"), "", ""), New port(dreader("PortOfDischargeId"), dreader("dischargeport"), dreader("dischargeportcode"), "", ""), New shippingline(dreader("ShippingLineId"), IIf(dreader("ShippinglineName") Is DBNull.Value, " ", dreader("ShippinglineName")), dreader("Shippinglineaddress"), dreader("Shippinglinecity"), IIf(dreader("Shippinglineemail") Is DBNull.Value, "", dreader("Shippinglineemail")), dreader("Shippinglinephone"), IIf(dreader("Shippinglinepostcode") Is DBNull.Value, " ", dreader("Shippinglinepostcode")), dreader("ShippinglineCarrierCode"), dreader("Shippinglinecountry"), "", Nothing, 12, 0), New shippingagent(dreader("DestShipsAgId"), dreader("destshipsagname"), "", "", "", "", "", "", ""), dreader("GrossWeight"), dreader("volume"), New shippingagent(dreader("fagentid"), dreader("fshippingagentname"), dreader("fshippingagentaddress"), dreader("fshippingagentcity"), "", dreader("fshippingagentphone"), "", "", ""), New shippingagent(dreader("dAgentId"), dreader("dshippingagentname"), "", "", "", "", "", "", ""), IIf(dreader("Status") Is DBNull.Value, " ", dreader("Status")), New terminal(dreader("loadingTerminalId"), dreader("loadingterminalName"), Nothing, ""), New vessel(dreader("VesselId"), dreader("vesselName"), Nothing, "", "", "", "", ""), dreader("ContainerNumber"), New User(dreader("UserId"), dreader("fullName"), dreader("UserName"), "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), dreader("masterStamp"), dreader("Direction"), dreader("sealnumber"), New containertype(dreader("containertypeid"), dreader("containertypename"), IIf(dreader("containertypecode") Is DBNull.Value, "", dreader("containertypecode")), IIf(dreader("containertype") Is DBNull.Value, "", dreader("containertype"))), dreader("cepsrotation"), New port(dreader("transitportId"), dreader("transitportname"), dreader("transitportcode"), "", ""), New terminal(dreader("dischargeterminalid"), dreader("dischargeterminalname"), Nothing, dreader("dischargeterminalcode")), Nothing, dreader("jobNumber"), dreader("JobType"), dreader("BoxFileNo"), New norrarix(0, New client(0, dreader("clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", #12:00:00 AM#, 0), "", Nothing, "", 0, 0, "", "", Nothing, #12:00:00 AM#, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, #12:00:00 AM#, #12:00:00 AM#, Nothing, "PREPAID", Nothing, Nothing, #12:00:00 AM#, "", "", "", Nothing, "", "", "", "", "", Nothing), "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
                        ma.Add(bl)

                    End While

                    dreader.Close()


                    Return ma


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
    ''' Returns masters whose sailing date falls between the two dates for the given direction. It
    ''' also sends the current user's id, so the procedure can narrow the rows per user. How the
    ''' bounds are compared is decided by the procedure, not here.
    ''' </summary>
    Public Function selectmasterbysailingdate(datefrom As Date, dateto As Date, dir As String) As ArrayList

        Dim cmd As New MySqlCommand
        Try

            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterbysailingdate"
                    ' Dates are passed as .NET Date values, so any time part is sent along. For
                    ' example, a dateto of midnight on a given day would exclude later times that
                    ' day if the procedure compares full datetimes.
                    .Parameters.AddWithValue("pdate1", datefrom)
                    .Parameters.AddWithValue("pdate2", dateto)
                    .Parameters.AddWithValue("pdirection", dir)

                    ' The object referenced by user must be set before this call. If it is
                    ' Nothing, the resulting exception is caught, shown, and the function returns
                    ' Nothing.
                    .Parameters.AddWithValue("pUserID", user.userid)


                    Dim dreader As MySqlDataReader = .ExecuteReader

                    Dim bl As OceanMaster
                    Dim ma As ArrayList = New ArrayList

                    While dreader.Read

                        ' This mapping leaves out the job number, job type, box file number and
                        ' norrarix, passing empty strings and Nothing instead. This procedure's
                        ' result set only needs the master, party, port, terminal, vessel,
                        ' container type and rotation columns.
                        bl = New OceanMaster(dreader("OceanMasterId"), dreader("ETA"), dreader("Voyage"), dreader("NoOfUnits"), dreader("BillOfLading"), dreader("BookingNumber"), dreader("SailingDate"), New port(dreader("loadingportid"), dreader("loadingport"), dreader("loadingportcode"), "", ""), New port(dreader("PortOfDischargeId"), dreader("dischargeport"), dreader("dischargeportcode"), "", ""), New shippingline(dreader("ShippingLineId"), IIf(dreader("ShippinglineName") Is DBNull.Value, " ", dreader("ShippinglineName")), dreader("Shippinglineaddress"), dreader("Shippinglinecity"), IIf(dreader("Shippinglineemail") Is DBNull.Value, "", dreader("Shippinglineemail")), dreader("Shippinglinephone"), IIf(dreader("Shippinglinepostcode") Is DBNull.Value, " ", dreader("Shippinglinepostcode")), dreader("ShippinglineCarrierCode"), dreader("Shippinglinecountry"), "", Nothing, 12, 0), New shippingagent(dreader("DestShipsAgId"), dreader("destshipsagname"), "", "", "", "", "", "", ""), dreader("GrossWeight"), dreader("volume"), New shippingagent(dreader("fagentid"), dreader("fshippingagentname"), dreader("fshippingagentaddress"), dreader("fshippingagentcity"), "", dreader("fshippingagentphone"), "", "", ""), New shippingagent(dreader("dAgentId"), dreader("dshippingagentname"), "", "", "", "", "", "", ""), IIf(dreader("Status") Is DBNull.Value, " ", dreader("Status")), New terminal(dreader("loadingTerminalId"), dreader("loadingterminalName"), Nothing, ""), New vessel(dreader("VesselId"), dreader("vesselName"), Nothing, "", "", "", "", ""), dreader("ContainerNumber"), New User(dreader("UserId"), dreader("fullName"), dreader("UserName"), "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), dreader("masterStamp"), dreader("Direction"), dreader("sealnumber"), New containertype(dreader("containertypeid"), dreader("containertypename"), IIf(dreader("containertypecode") Is DBNull.Value, "", dreader("containertypecode")), IIf(dreader("containertype") Is DBNull.Value, "", dreader("containertype"))), dreader("cepsrotation"), New port(dreader("transitportId"), dreader("transitportname"), dreader("transitportcode"), "", ""), New terminal(dreader("dischargeterminalid"), dreader("dischargeterminalname"), Nothing, dreader("dischargeterminalcode")), IIf(dreader("rotationdate") Is DBNull.Value, Now.Date, dreader("rotationdate")), "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
                        ma.Add(bl)

                    End While

                    dreader.Close()


                    Return ma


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
    ''' Persists the current value of Me.direction for the row identified by Me.oceanmasterid. It
    ''' returns True after the statement executes, and False on connection failure or error.
    ''' </summary>
    Public Function changeDirection() As Boolean


        Dim cmd As New MySqlCommand
        Try

            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' A parameterised text command is used here rather than a stored procedure.
                    ' Values are bound through @direction and @oceanmasterid instead of being
                    ' concatenated into the SQL.
                    .CommandText = "update oceanmasters set direction = @direction where oceanmasterid = @oceanmasterid"
                    .Parameters.AddWithValue("@direction", Me.direction)
                    .Parameters.AddWithValue("@oceanmasterid", Me.oceanmasterid)


                    ' The affected-row count is ignored, so True is returned even when no row has
                    ' this oceanmasterid and nothing changed.
                    .ExecuteNonQuery()

                    Return True

                End With
            End If
        Catch ex As Exception
            ' The error message is shown to the user, and False tells the caller the update did
            ' not complete.
            MsgBox(ex.Message)
            Return False
        Finally

            ' The Nothing check skips the close when connect() failed before the connection was
            ' assigned.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()

        End Try


        ' Reached only when connect() returned False, since both the success and error paths
        ' return earlier.
        Return False
    End Function

End Class
