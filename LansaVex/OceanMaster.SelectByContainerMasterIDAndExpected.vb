' Loads ocean master records in three ways: by container number, by master ID, and as the expected
' list. Each way runs a MySQL stored procedure over the shared connection _cn and turns every
' result row into an OceanMaster, with its own port, shipping line, agent, terminal, vessel, user
' and container type objects. All three functions follow one pattern: connect() must return True,
' the reader is drained into an ArrayList, and the Finally block closes the connection and
' disposes the command. A query with no rows gives an empty ArrayList, while a failed connect() or
' any exception gives Nothing. The row-to-object mapping is repeated in each function, so a column
' change in the procedures must be made in all three places.
Imports MySql.Data.MySqlClient
Partial Public Class OceanMaster
    ''' <summary>
    ''' Returns the masters that the procedure selectmasterbycontainerResource matches to
    ''' containernumber; the matching rule lives in the procedure, not here.
    ''' </summary>
    Function selectmasterbycontainernumber(ByVal containernumber As String) As ArrayList
        Dim _rd As MySqlDataReader
        Dim _cmd As New MySqlCommand
        Try
            ' When connect() returns False nothing inside runs and control falls to the final
            ' Return Nothing, so a caller cannot tell a failed connection from an exception.
            If connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterbycontainerResource"
                    ' AddWithValue binds by name, so pcontainernumber and pUserID must match the
                    ' procedure's declared parameter names, and each parameter's type is taken
                    ' from the .NET value passed.
                    .Parameters.AddWithValue("pcontainernumber", containernumber)

                    .Parameters.AddWithValue("pUserID", user.userid)

                    _rd = .ExecuteReader
                End With

                Dim masters As New ArrayList

                While _rd.Read
                    ' Columns are read by name, so each name must exist in the procedure's result
                    ' set. A missing one throws, the Catch shows the message, and the rows built
                    ' so far are dropped because Nothing is returned. Only ShippinglineName,
                    ' Shippinglineemail, Shippinglinepostcode, Status, containertypecode,
                    ' containertype and rotationdate are checked for DBNull; any other null column
                    ' reaches the constructors as DBNull.Value. Example: a null postcode becomes a
                    ' single space, a null email an empty string, and a null rotationdate today's
                    ' date at midnight (Now.Date).
                    Dim master As New OceanMaster(_rd.Item("OceanMasterId"), _rd.Item("ETA"), _rd.Item("Voyage"), _rd.Item("NoOfUnits"), _rd.Item("BillOfLading"), _rd.Item("BookingNumber"), _rd.Item("SailingDate"),
                                                  New port(_rd.Item("loadingportid"), _rd.Item("loadingport"), _rd.Item("loadingportcode"), "", ""), New port(_rd.Item("PortOfDischargeId"), _rd.Item("dischargeport"), _rd.Item("dischargeportcode"), "", ""),
                                                  New shippingline(_rd.Item("ShippingLineId"), IIf(_rd.Item("ShippinglineName") Is DBNull.Value, " ", _rd.Item("ShippinglineName")), _rd.Item("Shippinglineaddress"), _rd.Item("Shippinglinecity"), IIf(_rd.Item("Shippinglineemail") Is DBNull.Value, "", _rd.Item("Shippinglineemail")), _rd.Item("Shippinglinephone"), IIf(_rd.Item("Shippinglinepostcode") Is DBNull.Value, " ", _rd.Item("Shippinglinepostcode")), _rd.Item("ShippinglineCarrierCode"), _rd.Item("Shippinglinecountry")), New shippingagent(_rd.Item("DestShipsAgId"), _rd.Item("destshipsagname")),
                                                   _rd.Item("GrossWeight"), _rd.Item("volume"),
                                                   New shippingagent(_rd.Item("fagentid"), _rd.Item("fshippingagentname"), _rd.Item("fshippingagentaddress"), _rd.Item("fshippingagentcity"), "", _rd.Item("fshippingagentphone")), New shippingagent(_rd.Item("dAgentId"), _rd.Item("dshippingagentname")), IIf(_rd.Item("Status") Is DBNull.Value, " ", _rd.Item("Status")),
                                                  New terminal(_rd.Item("loadingTerminalId"), _rd.Item("loadingterminalName"), Nothing, ""), New vessel(_rd.Item("VesselId"), _rd.Item("vesselName")), _rd.Item("ContainerNumber"), New User(_rd.Item("UserId"), _rd.Item("fullName"), _rd.Item("UserName")), _rd.Item("masterStamp"), _rd.Item("Direction"), _rd.Item("sealnumber"), New containertype(_rd.Item("containertypeid"), _rd.Item("containertypename"), IIf(_rd.Item("containertypecode") Is DBNull.Value, "", _rd.Item("containertypecode")), IIf(_rd.Item("containertype") Is DBNull.Value, "", _rd.Item("containertype"))), _rd.Item("cepsrotation"), New port(_rd.Item("transitportId"), _rd.Item("transitportname"), _rd.Item("transitportcode"), "", ""), New terminal(_rd.Item("dischargeterminalid"), _rd.Item("dischargeterminalname"), Nothing, _rd.Item("dischargeterminalcode")), IIf(_rd.Item("rotationdate") Is DBNull.Value, Now.Date, _rd.Item("rotationdate")), _rd.Item("jobNumber"), _rd.Item("JobType"), _rd.Item("BoxFileNo"))

                    masters.Add(master)
                End While
                ' The reader is closed before returning, and the Finally block below still runs
                ' after Return masters and closes the connection.
                _rd.Close()
                Return masters

            End If
        Catch ex As Exception
            ' Errors are reported in a message box rather than rethrown, so the caller only sees
            ' Nothing from the last line.
            MsgBox(ex.Message)
        Finally
            ' Connection is assigned only after connect() succeeds, so when connecting failed this
            ' test skips Close and only the command is disposed. When it was assigned, it is the
            ' shared _cn itself that gets closed here.
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        ' Reached after an exception or a failed connect(); a successful query returns from inside
        ' the Try.
        Return Nothing
    End Function
    ''' <summary>
    ''' Same flow and row mapping as selectmasterbycontainernumber, keyed by an integer masterID.
    ''' The result is still a list, holding however many rows the procedure returns, each as its own
    ''' OceanMaster.
    ''' </summary>
    Function selectmasterbyMasterIDResource(ByVal masterID As Integer) As ArrayList
        Dim _rd As MySqlDataReader
        Dim _cmd As New MySqlCommand
        Try
            If connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterbyMasterIDResource"
                    ' The procedure's parameter is named pNorrarixID, and here it carries
                    ' masterID.
                    .Parameters.AddWithValue("pNorrarixID", masterID)

                    .Parameters.AddWithValue("pUserID", user.userid)

                    _rd = .ExecuteReader
                End With

                Dim masters As New ArrayList

                While _rd.Read
                    ' Mapping matches selectmasterbycontainernumber exactly, including the
                    ' Now.Date fallback for a null rotationdate and the read of BoxFileNo.
                    Dim master As New OceanMaster(_rd.Item("OceanMasterId"), _rd.Item("ETA"), _rd.Item("Voyage"), _rd.Item("NoOfUnits"), _rd.Item("BillOfLading"), _rd.Item("BookingNumber"), _rd.Item("SailingDate"),
                                                  New port(_rd.Item("loadingportid"), _rd.Item("loadingport"), _rd.Item("loadingportcode"), "", ""), New port(_rd.Item("PortOfDischargeId"), _rd.Item("dischargeport"), _rd.Item("dischargeportcode"), "", ""),
                                                  New shippingline(_rd.Item("ShippingLineId"), IIf(_rd.Item("ShippinglineName") Is DBNull.Value, " ", _rd.Item("ShippinglineName")), _rd.Item("Shippinglineaddress"), _rd.Item("Shippinglinecity"), IIf(_rd.Item("Shippinglineemail") Is DBNull.Value, "", _rd.Item("Shippinglineemail")), _rd.Item("Shippinglinephone"), IIf(_rd.Item("Shippinglinepostcode") Is DBNull.Value, " ", _rd.Item("Shippinglinepostcode")), _rd.Item("ShippinglineCarrierCode"), _rd.Item("Shippinglinecountry")), New shippingagent(_rd.Item("DestShipsAgId"), _rd.Item("destshipsagname")),
                                                   _rd.Item("GrossWeight"), _rd.Item("volume"),
                                                   New shippingagent(_rd.Item("fagentid"), _rd.Item("fshippingagentname"), _rd.Item("fshippingagentaddress"), _rd.Item("fshippingagentcity"), "", _rd.Item("fshippingagentphone")), New shippingagent(_rd.Item("dAgentId"), _rd.Item("dshippingagentname")), IIf(_rd.Item("Status") Is DBNull.Value, " ", _rd.Item("Status")),
                                                  New terminal(_rd.Item("loadingTerminalId"), _rd.Item("loadingterminalName"), Nothing, ""), New vessel(_rd.Item("VesselId"), _rd.Item("vesselName")), _rd.Item("ContainerNumber"), New User(_rd.Item("UserId"), _rd.Item("fullName"), _rd.Item("UserName")), _rd.Item("masterStamp"), _rd.Item("Direction"), _rd.Item("sealnumber"), New containertype(_rd.Item("containertypeid"), _rd.Item("containertypename"), IIf(_rd.Item("containertypecode") Is DBNull.Value, "", _rd.Item("containertypecode")), IIf(_rd.Item("containertype") Is DBNull.Value, "", _rd.Item("containertype"))), _rd.Item("cepsrotation"), New port(_rd.Item("transitportId"), _rd.Item("transitportname"), _rd.Item("transitportcode"), "", ""), New terminal(_rd.Item("dischargeterminalid"), _rd.Item("dischargeterminalname"), Nothing, _rd.Item("dischargeterminalcode")), IIf(_rd.Item("rotationdate") Is DBNull.Value, Now.Date, _rd.Item("rotationdate")), _rd.Item("jobNumber"), _rd.Item("JobType"), _rd.Item("BoxFileNo"))

                    masters.Add(master)
                End While
                _rd.Close()
                Return masters

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The connection is closed and the command disposed whether the list is returned or
            ' the function ends with Nothing.
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Takes no filter of its own: only pUserID is sent, and which masters count as expected is
    ''' decided inside the selectmasterExpected procedure.
    ''' </summary>
    Function selectmasterExpected() As ArrayList
        Dim _rd As MySqlDataReader
        Dim _cmd As New MySqlCommand
        Try
            If connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterExpected"
                    .Parameters.AddWithValue("pUserID", user.userid)

                    _rd = .ExecuteReader
                End With

                Dim masters As New ArrayList

                While _rd.Read
                    ' Unlike the other two functions, rotationdate and BoxFileNo are not read.
                    ' Nothing is passed for the rotation date and an empty string for the box file
                    ' number, so this procedure's result set need not include those columns.
                    Dim master As New OceanMaster(_rd.Item("OceanMasterId"), _rd.Item("ETA"), _rd.Item("Voyage"), _rd.Item("NoOfUnits"), _rd.Item("BillOfLading"), _rd.Item("BookingNumber"), _rd.Item("SailingDate"),
                                                  New port(_rd.Item("loadingportid"), _rd.Item("loadingport"), _rd.Item("loadingportcode"), "", ""), New port(_rd.Item("PortOfDischargeId"), _rd.Item("dischargeport"), _rd.Item("dischargeportcode"), "", ""),
                                                  New shippingline(_rd.Item("ShippingLineId"), IIf(_rd.Item("ShippinglineName") Is DBNull.Value, " ", _rd.Item("ShippinglineName")), _rd.Item("Shippinglineaddress"), _rd.Item("Shippinglinecity"), IIf(_rd.Item("Shippinglineemail") Is DBNull.Value, "", _rd.Item("Shippinglineemail")), _rd.Item("Shippinglinephone"), IIf(_rd.Item("Shippinglinepostcode") Is DBNull.Value, " ", _rd.Item("Shippinglinepostcode")), _rd.Item("ShippinglineCarrierCode"), _rd.Item("Shippinglinecountry")), New shippingagent(_rd.Item("DestShipsAgId"), _rd.Item("destshipsagname")),
                                                   _rd.Item("GrossWeight"), _rd.Item("volume"),
                                                   New shippingagent(_rd.Item("fagentid"), _rd.Item("fshippingagentname"), _rd.Item("fshippingagentaddress"), _rd.Item("fshippingagentcity"), "", _rd.Item("fshippingagentphone")), New shippingagent(_rd.Item("dAgentId"), _rd.Item("dshippingagentname")), IIf(_rd.Item("Status") Is DBNull.Value, " ", _rd.Item("Status")),
                                                  New terminal(_rd.Item("loadingTerminalId"), _rd.Item("loadingterminalName"), Nothing, ""), New vessel(_rd.Item("VesselId"), _rd.Item("vesselName")), _rd.Item("ContainerNumber"), New User(_rd.Item("UserId"), _rd.Item("fullName"), _rd.Item("UserName")), _rd.Item("masterStamp"), _rd.Item("Direction"), _rd.Item("sealnumber"), New containertype(_rd.Item("containertypeid"), _rd.Item("containertypename"), IIf(_rd.Item("containertypecode") Is DBNull.Value, "", _rd.Item("containertypecode")), IIf(_rd.Item("containertype") Is DBNull.Value, "", _rd.Item("containertype"))), _rd.Item("cepsrotation"), New port(_rd.Item("transitportId"), _rd.Item("transitportname"), _rd.Item("transitportcode"), "", ""), New terminal(_rd.Item("dischargeterminalid"), _rd.Item("dischargeterminalname"), Nothing, _rd.Item("dischargeterminalcode")), Nothing, _rd.Item("jobNumber"), _rd.Item("JobType"), "")

                    masters.Add(master)
                End While
                _rd.Close()
                Return masters

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' This explicit Return Nothing gives the same result as falling through to the end,
            ' and the Finally block runs either way.
            Return Nothing
        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        ' Because the Catch returns on its own, this line is reached only when connect() returns
        ' False.
        Return Nothing
    End Function

End Class
