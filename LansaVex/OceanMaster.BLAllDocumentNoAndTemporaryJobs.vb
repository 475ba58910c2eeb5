' Three query methods each run a MySQL stored procedure and turn every result row into a fully
' built OceanMaster, collecting the rows in an ArrayList. Each call opens the shared connection
' through connect(), attaches it to a new command, reads the rows forward one at a time, and
' closes the reader before it returns the list. Nested objects such as ports, shipping line,
' agents, terminals, vessel, user and container type are filled only from columns of the same row,
' and their remaining arguments get fixed empty or default values. On any exception the message is
' shown in a message box and Nothing is returned. The Finally block closes the connection and
' disposes the command whichever way the method exits.
Imports MySql.Data.MySqlClient

Partial Public Class OceanMaster


  ''' <summary>
  ''' Returns one OceanMaster per row that the procedure yields for the given bill of lading, with
  ''' Nothing in the house slot. A matching query with no rows gives an empty ArrayList, while
  ''' Nothing means connect() failed or a row could not be converted, so callers must test for both.
  ''' </summary>
  Public Overloads Function selectmasterbybillofladingAll(billoflading As String) As ArrayList
      Dim rd As MySqlDataReader
      Dim command As New MySqlCommand()
      Try
          ' When connect() returns False the whole With block is skipped, no message is shown, and
          ' control passes through Finally to the final Return Nothing.
          If connect() = True Then
              With command
                  ' The command borrows the class's connection rather than owning one. Because
                  ' Finally closes command.Connection, which is this same object, later calls rely
                  ' on connect() to open it again.
                  .Connection = _cn
                  .CommandType = CommandType.StoredProcedure
                  .CommandText = "selectmasterbybillofladingAll"
                  ' The parameter name must match the one declared by the stored procedure.
                  ' AddWithValue takes the MySQL type from the String value, so an empty string is
                  ' sent as an empty string and not as NULL.
                  .Parameters.AddWithValue("pbilloflading", billoflading)
                  ' The reader keeps the connection busy until it is closed, so no other command
                  ' can use _cn while the loop runs.
                  rd = .ExecuteReader

                  Dim masters As New ArrayList

                  Dim newmaster As OceanMaster

                  While rd.Read

                      ' Only ShippinglineName, Shippinglineemail, Shippinglinepostcode, Status,
                      ' containertypecode, containertype and rotationdate are checked for DBNull.
                      ' A null name, postcode or status becomes a single space, a null email or
                      ' code becomes "", and a null rotationdate becomes today's date at midnight.
                      ' Any other null column, for example ETA, makes its CDate or CStr throw, and
                      ' the Catch then drops every row read so far. GrossWeight, volume,
                      ' sealnumber, jobNumber, JobType and BoxFileNo are passed as Object, so
                      ' their conversion happens at the constructor call.
                      newmaster = New OceanMaster(rd.Item("OceanMasterId"),
                                                    CDate(rd.Item("ETA")),
                                                     CStr(rd.Item("Voyage")),
                                                     CType(rd.Item("NoOfUnits"), Integer),
                                                     CStr(rd.Item("BillOfLading")),
                                                     CStr(rd.Item("BookingNumber")),
                                                     CDate(rd.Item("SailingDate")),
                                                     New port(rd.Item("loadingportid"), rd.Item("loadingport"), rd.Item("loadingportcode"), "", ""),
                                                     New port(rd.Item("PortOfDischargeId"), rd.Item("dischargeport"), rd.Item("dischargeportcode"), "", ""),
                                                     New shippingline(CType(rd.Item("ShippingLineId"), Integer), CStr(IIf(rd.Item("ShippinglineName") Is DBNull.Value, " ", rd.Item("ShippinglineName"))),
                                                         CStr(rd.Item("Shippinglineaddress")), CStr(rd.Item("Shippinglinecity")), CStr(IIf(rd.Item("Shippinglineemail") Is DBNull.Value, "", rd.Item("Shippinglineemail"))),
                                                         CStr(rd.Item("Shippinglinephone")), CStr(IIf(rd.Item("Shippinglinepostcode") Is DBNull.Value, " ", rd.Item("Shippinglinepostcode"))),
                                                         CStr(rd.Item("ShippinglineCarrierCode")), CStr(rd.Item("Shippinglinecountry")), "", Nothing, 12, 0D),
                                                     New shippingagent(CType(rd.Item("DestShipsAgId"), Integer), CStr(rd.Item("destshipsagname")), "", "", "", "", "", "", ""),
                                                     rd.Item("GrossWeight"),
                                                     rd.Item("volume"),
                                                     New shippingagent(CType(rd.Item("fagentid"), Integer), CStr(rd.Item("fshippingagentname")), CStr(rd.Item("fshippingagentaddress")), CStr(rd.Item("fshippingagentcity")), "", CStr(rd.Item("fshippingagentphone")), "", "", ""),
                                                     New shippingagent(CType(rd.Item("dAgentId"), Integer), CStr(rd.Item("dshippingagentname")), "", "", "", "", "", "", ""),
                                                    CStr(IIf(rd.Item("Status") Is DBNull.Value, " ", rd.Item("Status"))),
                                                   New terminal(CInt(rd.Item("loadingTerminalId")), CStr(rd.Item("loadingterminalName")), Nothing, ""),
                                                    New vessel(CType(rd.Item("VesselId"), Integer), CStr(rd.Item("vesselName")), Nothing, "", "", "", "", ""),
                                                     CStr(rd.Item("ContainerNumber")),
                                                   New User(CType(rd.Item("UserId"), Integer), rd.Item("fullName"), rd.Item("UserName"), "", "", Nothing, "",
                                                       True, True, True, True, True, True,
                                                       False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False,
                                                       True, True, False, True, True,
                                                       False, False, False, False, False, False, False, False, False, False, False, False),
                                                     CType(rd.Item("masterStamp"), Date),
                                                     CStr(rd.Item("Direction")), rd.Item("sealnumber"),
                                                   New containertype(CInt(rd.Item("containertypeid")), CStr(rd.Item("containertypename")), CStr(IIf(rd.Item("containertypecode") Is DBNull.Value, "", rd.Item("containertypecode"))), CStr(IIf(rd.Item("containertype") Is DBNull.Value, "", rd.Item("containertype")))), CStr(rd.Item("cepsrotation")),
                                                     New port(CInt(rd.Item("transitportId")), CStr(rd.Item("transitportname")), rd.Item("transitportcode"), "", ""),
                                                   New terminal(rd.Item("dischargeterminalid"), rd.Item("dischargeterminalname"), Nothing, rd.Item("dischargeterminalcode")), CDate(IIf(rd.Item("rotationdate") Is DBNull.Value, Now.Date, rd.Item("rotationdate"))), rd.Item("jobNumber"), rd.Item("JobType"), rd.Item("BoxFileNo"),
                                                   Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
                      ' Rows are added in the order the procedure returns them, and no
                      ' de-duplication is done, so the same master can appear more than once if
                      ' the procedure returns it twice.
                      masters.Add(newmaster)
                  End While

                  ' The reader is closed before Return so the connection is free when Finally
                  ' closes it. If an exception occurs mid-loop, this line is skipped and the
                  ' reader is left to the connection close.
                  rd.Close()

                  ' Finally still runs after this Return. The returned objects hold only copied
                  ' values and nested objects, not the reader.
                  Return masters
              End With
          End If
      Catch ex As Exception
          ' The error is reported to the user here and not re-thrown, so the caller sees only a
          ' Nothing result after the message box is dismissed.
          MsgBox(ex.Message)
      Finally

          ' Connection is Nothing only when the exception came before it was assigned, such as
          ' inside connect(). The test avoids a NullReferenceException inside Finally.
          If command.Connection IsNot Nothing Then command.Connection.Close()
          ' Disposing the command releases its parameters. The connection object stays in _cn for
          ' the next call.
          command.Dispose()
      End Try
      ' Reached only when connect() returned False or an exception was caught. A successful read
      ' always returns from inside the With block.
      Return Nothing
  End Function

  ''' <summary>
  ''' Same as selectmasterbybillofladingAll, but filtered by document number and direction. Each
  ''' master also carries an norrarix whose only row-derived value is the client name. The house
  ''' and client ids are 0, and every other house field is a fixed default such as "PREPAID" and
  ''' Date.MinValue.
  ''' </summary>
  Public Overloads Function selectmasterbyDocumentNo(docNo As String, dir As String) As ArrayList
      ' Apart from the procedure, the parameters and the norrarix argument, the flow and the null
      ' handling match selectmasterbybillofladingAll.
      Dim rd As MySqlDataReader
      Dim command As New MySqlCommand()
      Try
          If connect() = True Then
              With command
                  .Connection = _cn
                  .CommandType = CommandType.StoredProcedure
                  .CommandText = "selectmasterbyDocumentNo"
                  ' docNo and dir are sent unchanged, with no trimming or case change. Whether
                  ' matching is exact is left to the stored procedure.
                  .Parameters.AddWithValue("pDocNo", docNo)
                  ' The direction value is compared by the procedure, and each built master also
                  ' receives its row's own Direction column further down.
                  .Parameters.AddWithValue("pdirection", dir)
                  rd = .ExecuteReader

                  Dim masters As New ArrayList

                  Dim newmaster As OceanMaster

                  While rd.Read

                      ' The row mapping is the same as in selectmasterbybillofladingAll up to
                      ' BoxFileNo, and the same DBNull rules apply. In the slot where that method
                      ' passes Nothing, a norrarix is built here. rd.Item("clientname") has no
                      ' DBNull guard, so a row with a null client name is expected to fail when
                      ' the value is converted for the client constructor, losing the whole
                      ' result.
                      newmaster = New OceanMaster(rd.Item("OceanMasterId"),
                                                    CDate(rd.Item("ETA")),
                                                     CStr(rd.Item("Voyage")),
                                                     CType(rd.Item("NoOfUnits"), Integer),
                                                     CStr(rd.Item("BillOfLading")),
                                                     CStr(rd.Item("BookingNumber")),
                                                     CDate(rd.Item("SailingDate")),
                                                     New port(rd.Item("loadingportid"), rd.Item("loadingport"), rd.Item("loadingportcode"), "", ""),
                                                     New port(rd.Item("PortOfDischargeId"), rd.Item("dischargeport"), rd.Item("dischargeportcode"), "", ""),
                                                     New shippingline(CType(rd.Item("ShippingLineId"), Integer), CStr(IIf(rd.Item("ShippinglineName") Is DBNull.Value, " ", rd.Item("ShippinglineName"))),
                                                         CStr(rd.Item("Shippinglineaddress")), CStr(rd.Item("Shippinglinecity")), CStr(IIf(rd.Item("Shippinglineemail") Is DBNull.Value, "", rd.Item("Shippinglineemail"))),
                                                         CStr(rd.Item("Shippinglinephone")), CStr(IIf(rd.Item("Shippinglinepostcode") Is DBNull.Value, " ", rd.Item("Shippinglinepostcode"))),
                                                         CStr(rd.Item("ShippinglineCarrierCode")), CStr(rd.Item("Shippinglinecountry")), "", Nothing, 12, 0D),
                                                     New shippingagent(CType(rd.Item("DestShipsAgId"), Integer), CStr(rd.Item("destshipsagname")), "", "", "", "", "", "", ""),
                                                     rd.Item("GrossWeight"),
                                                     rd.Item("volume"),
                                                     New shippingagent(CType(rd.Item("fagentid"), Integer), CStr(rd.Item("fshippingagentname")), CStr(rd.Item("fshippingagentaddress")), CStr(rd.Item("fshippingagentcity")), "", CStr(rd.Item("fshippingagentphone")), "", "", ""),
                                                     New shippingagent(CType(rd.Item("dAgentId"), Integer), CStr(rd.Item("dshippingagentname")), "", "", "", "", "", "", ""),
                                                    CStr(IIf(rd.Item("Status") Is DBNull.Value, " ", rd.Item("Status"))),
                                                   New terminal(CInt(rd.Item("loadingTerminalId")), CStr(rd.Item("loadingterminalName")), Nothing, ""),
                                                    New vessel(CType(rd.Item("VesselId"), Integer), CStr(rd.Item("vesselName")), Nothing, "", "", "", "", ""),
                                                     CStr(rd.Item("ContainerNumber")),
                                                   New User(CType(rd.Item("UserId"), Integer), rd.Item("fullName"), rd.Item("UserName"), "", "", Nothing, "",
                                                       True, True, True, True, True, True,
                                                       False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False,
                                                       True, True, False, True, True,
                                                       False, False, False, False, False, False, False, False, False, False, False, False),
                                                     CType(rd.Item("masterStamp"), Date),
                                                     CStr(rd.Item("Direction")), rd.Item("sealnumber"),
                                                   New containertype(CInt(rd.Item("containertypeid")), CStr(rd.Item("containertypename")), CStr(IIf(rd.Item("containertypecode") Is DBNull.Value, "", rd.Item("containertypecode"))), CStr(IIf(rd.Item("containertype") Is DBNull.Value, "", rd.Item("containertype")))), CStr(rd.Item("cepsrotation")),
                                                     New port(CInt(rd.Item("transitportId")), CStr(rd.Item("transitportname")), rd.Item("transitportcode"), "", ""),
                                                   New terminal(rd.Item("dischargeterminalid"), rd.Item("dischargeterminalname"), Nothing, rd.Item("dischargeterminalcode")), CDate(IIf(rd.Item("rotationdate") Is DBNull.Value, Now.Date, rd.Item("rotationdate"))), rd.Item("jobNumber"), rd.Item("JobType"), rd.Item("BoxFileNo"),
                                                   New norrarix(0, New client(0, rd.Item("clientname"), "", "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Date.MinValue, 0D),
                                                       "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing,
                                                       1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing),
                                                   "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
                      ' Each row builds its own norrarix and client, so masters never share those
                      ' nested objects even when the client name repeats.
                      masters.Add(newmaster)
                  End While

                  ' As in the other methods, the reader is closed here only on the success path.
                  rd.Close()

                  ' An empty ArrayList here means the procedure matched no rows for this document
                  ' number and direction.
                  Return masters
              End With
          End If
      Catch ex As Exception
          ' The message box blocks the calling thread until it is dismissed. Nothing is then
          ' returned after Finally runs.
          MsgBox(ex.Message)
      Finally

          ' The same guard as in the first method, since connect() may throw before Connection is
          ' set.
          If command.Connection IsNot Nothing Then command.Connection.Close()
          command.Dispose()
      End Try
      ' Nothing here is indistinguishable from a failed connect(), because both paths reach this
      ' line with no other signal.
      Return Nothing
  End Function


  ''' <summary>
  ''' Loads temporary jobs for one client, in the same shape as selectmasterbyDocumentNo. The
  ''' client id is used only as the procedure parameter. The norrarix and client built here
  ''' still have id 0.
  ''' </summary>
  Public Overloads Function selectClientTemporaryJob(clientID As Integer) As ArrayList
      Dim rd As MySqlDataReader
      Dim command As New MySqlCommand()
      Try
          If connect() = True Then
              With command
                  .Connection = _cn
                  .CommandType = CommandType.StoredProcedure
                  .CommandText = "selectClientTemporaryJob"
                  ' clientID is sent as an Integer parameter. A client with no temporary jobs
                  ' yields an empty list, not Nothing.
                  .Parameters.AddWithValue("pClientID", clientID)
                  rd = .ExecuteReader

                  Dim masters As New ArrayList

                  Dim newmaster As OceanMaster

                  While rd.Read

                      ' This mapping matches selectmasterbyDocumentNo, except that GrossWeight and
                      ' volume go through CDec, and sealnumber, transit port code, discharge
                      ' terminal fields, jobNumber, JobType, BoxFileNo, fullName, UserName and
                      ' clientname go through CStr or CInt. For example, a volume of "33.2"
                      ' becomes 33.2D before the call. The conversion happens here, so a null in
                      ' any of these columns throws on this line, not inside a constructor, and
                      ' the catch still discards the whole list.
                      newmaster = New OceanMaster(rd.Item("OceanMasterId"),
                                                    CDate(rd.Item("ETA")),
                                                     CStr(rd.Item("Voyage")),
                                                     CType(rd.Item("NoOfUnits"), Integer),
                                                     CStr(rd.Item("BillOfLading")),
                                                     CStr(rd.Item("BookingNumber")),
                                                     CDate(rd.Item("SailingDate")),
                                                     New port(rd.Item("loadingportid"), rd.Item("loadingport"), rd.Item("loadingportcode"), "", ""),
                                                     New port(rd.Item("PortOfDischargeId"), rd.Item("dischargeport"), rd.Item("dischargeportcode"), "", ""),
                                                     New shippingline(CType(rd.Item("ShippingLineId"), Integer), CStr(IIf(rd.Item("ShippinglineName") Is DBNull.Value, " ", rd.Item("ShippinglineName"))),
                                                         CStr(rd.Item("Shippinglineaddress")), CStr(rd.Item("Shippinglinecity")), CStr(IIf(rd.Item("Shippinglineemail") Is DBNull.Value, "", rd.Item("Shippinglineemail"))),
                                                         CStr(rd.Item("Shippinglinephone")), CStr(IIf(rd.Item("Shippinglinepostcode") Is DBNull.Value, " ", rd.Item("Shippinglinepostcode"))),
                                                         CStr(rd.Item("ShippinglineCarrierCode")), CStr(rd.Item("Shippinglinecountry")), "", Nothing, 12, 0D),
                                                     New shippingagent(CType(rd.Item("DestShipsAgId"), Integer), CStr(rd.Item("destshipsagname")), "", "", "", "", "", "", ""),
                                                     CDec(rd.Item("GrossWeight")),
                                                     CDec(rd.Item("volume")),
                                                     New shippingagent(CType(rd.Item("fagentid"), Integer), CStr(rd.Item("fshippingagentname")), CStr(rd.Item("fshippingagentaddress")), CStr(rd.Item("fshippingagentcity")), "", CStr(rd.Item("fshippingagentphone")), "", "", ""),
                                                     New shippingagent(CType(rd.Item("dAgentId"), Integer), CStr(rd.Item("dshippingagentname")), "", "", "", "", "", "", ""),
                                                    CStr(IIf(rd.Item("Status") Is DBNull.Value, " ", rd.Item("Status"))),
                                                   New terminal(CInt(rd.Item("loadingTerminalId")), CStr(rd.Item("loadingterminalName")), Nothing, ""),
                                                    New vessel(CType(rd.Item("VesselId"), Integer), CStr(rd.Item("vesselName")), Nothing, "", "", "", "", ""),
                                                     CStr(rd.Item("ContainerNumber")),
                                                   New User(CType(rd.Item("UserId"), Integer), CStr(rd.Item("fullName")), CStr(rd.Item("UserName")), "", "", Nothing, "",
                                                       True, True, True, True, True, True,
                                                       False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False,
                                                       True, True, False, True, True,
                                                       False, False, False, False, False, False, False, False, False, False, False, False),
                                                     CType(rd.Item("masterStamp"), Date),
                                                     CStr(rd.Item("Direction")), CStr(rd.Item("sealnumber")),
                                                   New containertype(CInt(rd.Item("containertypeid")), CStr(rd.Item("containertypename")), CStr(IIf(rd.Item("containertypecode") Is DBNull.Value, "", rd.Item("containertypecode"))), CStr(IIf(rd.Item("containertype") Is DBNull.Value, "", rd.Item("containertype")))), CStr(rd.Item("cepsrotation")),
                                                     New port(CInt(rd.Item("transitportId")), CStr(rd.Item("transitportname")), CStr(rd.Item("transitportcode")), "", ""),
                                                   New terminal(CInt(rd.Item("dischargeterminalid")), CStr(rd.Item("dischargeterminalname")), Nothing, CStr(rd.Item("dischargeterminalcode"))), CDate(IIf(rd.Item("rotationdate") Is DBNull.Value, Now.Date, rd.Item("rotationdate"))), CStr(rd.Item("jobNumber")), CStr(rd.Item("JobType")), CStr(rd.Item("BoxFileNo")),
                                                   New norrarix(0, New client(0, CStr(rd.Item("clientname")), "", "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Date.MinValue, 0D),
                                                       "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing,
                                                       1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing),
                                                   "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
                      ' Each temporary job row becomes one master. The clientID argument is not
                      ' stored on any of them, so callers must keep it themselves if they need it.
                      masters.Add(newmaster)
                  End While

                  ' The reader is closed before returning, so the connection can be closed cleanly
                  ' in Finally.
                  rd.Close()

                  ' The list holds objects typed only as Object, so callers cast each item back to
                  ' OceanMaster.
                  Return masters
              End With
          End If
      Catch ex As Exception
          ' Conversion failures from the explicit CDec, CStr and CInt calls above also end here
          ' and are shown as a message.
          MsgBox(ex.Message)
      Finally

          ' The connection is closed after every call, successful or not, so the next query
          ' depends on connect() reopening it.
          If command.Connection IsNot Nothing Then command.Connection.Close()
          command.Dispose()
      End Try
      ' Returned after a failed connect() or a caught exception, with no partial list.
      Return Nothing
  End Function

End Class
