' Looks up ocean master records in a MySQL database by container number, job number, bill of
' lading, this instance's master id or a house id, and turns each result row into an OceanMaster
' object. Every method follows the same sequence: call connect(), point a new MySqlCommand at the
' shared _cn connection, run a stored procedure or parameterized SQL, map rows through the long
' OceanMaster constructor, then close the connection and dispose the command in Finally. The two
' list lookups fill most fields from joined columns. The three narrower lookups build placeholder
' masters holding only ids, container numbers and seal numbers. Errors are shown in a message box
' and reach the caller as Nothing, the same value returned when connect() fails.
Imports MySql.Data.MySqlClient

Partial Public Class OceanMaster

    ''' <summary>
    ''' Returns the master rows the procedure matches for a container number and direction. An empty
    ''' list means the query ran and matched nothing; Nothing means connect() failed or some row
    ''' could not be converted.
    ''' </summary>
    Public Function selectmasterbycontainernumberFreight(ByVal containernumber As String, ByVal dir As String) As ArrayList
        Dim _Reader As MySqlDataReader
        Dim _Command As New MySqlCommand


        Try
            ' When connect() returns False the whole query is skipped and control reaches the
            ' final Return Nothing.
            If connect() Then
                With _Command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterbycontainernumberFreight"
                    ' Connector/NET passes stored procedure arguments by name, so pcontainernumber
                    ' and pdirection must match the procedure's declared parameter names.
                    .Parameters.AddWithValue("pcontainernumber", containernumber)
                    .Parameters.AddWithValue("pdirection", dir)

                    _Reader = .ExecuteReader
                    ' The list is created only after the reader opens, so any list returned to the
                    ' caller, even an empty one, shows that the query itself succeeded.
                    Dim bls As New ArrayList
                    Do While _Reader.Read
                        ' Only the columns wrapped in IIf tolerate nulls: a DBNull
                        ' ShippinglineName, postcode or Status becomes a single space, a null
                        ' email or container type becomes an empty string, and a null rotationdate
                        ' becomes today's date. Any other null column makes CStr, CInt, CDec or
                        ' CDate throw, which abandons the whole list through the Catch. The nested
                        ' objects get only the id, name and code columns returned; the norrarix
                        ' carries just clientname, and everything else is fixed defaults.
                        Dim bl As New OceanMaster(CInt(_Reader("OceanMasterId")), CDate(_Reader("ETA")), CStr(_Reader("Voyage")), CInt(_Reader("NoOfUnits")), CStr(_Reader("BillOfLading")), CStr(_Reader("BookingNumber")), CDate(_Reader("SailingDate")), New port(CInt(_Reader("loadingportid")), CStr(_Reader("loadingport")), CStr(_Reader("loadingportcode")), "", ""), New port(CInt(_Reader("PortOfDischargeId")), CStr(_Reader("dischargeport")), CStr(_Reader("dischargeportcode")), "", ""), New shippingline(CInt(_Reader("ShippingLineId")), CStr(IIf(_Reader("ShippinglineName") Is DBNull.Value, " ", _Reader("ShippinglineName"))), CStr(_Reader("Shippinglineaddress")), CStr(_Reader("Shippinglinecity")), CStr(IIf(_Reader("Shippinglineemail") Is DBNull.Value, "", _Reader("Shippinglineemail"))), CStr(_Reader("Shippinglinephone")), CStr(IIf(_Reader("Shippinglinepostcode") Is DBNull.Value, " ", _Reader("Shippinglinepostcode"))), CStr(_Reader("ShippinglineCarrierCode")), CStr(_Reader("Shippinglinecountry")), "", Nothing, 12, 0D), New shippingagent(CInt(_Reader("DestShipsAgId")), CStr(_Reader("destshipsagname")), "", "", "", "", "", "", ""), CDec(_Reader("GrossWeight")), CDec(_Reader("volume")), New shippingagent(CInt(_Reader("fagentid")), CStr(_Reader("fshippingagentname")), CStr(_Reader("fshippingagentaddress")), CStr(_Reader("fshippingagentcity")), "", CStr(_Reader("fshippingagentphone")), "", "", ""), New shippingagent(CInt(_Reader("dAgentId")), CStr(_Reader("dshippingagentname")), "", "", "", "", "", "", ""), CStr(IIf(_Reader("Status") Is DBNull.Value, " ", _Reader("Status"))), New terminal(CInt(_Reader("loadingTerminalId")), CStr(_Reader("loadingterminalName")), Nothing, ""), New vessel(CInt(_Reader("VesselId")), CStr(_Reader("vesselName")), Nothing, "", "", "", "", ""), CStr(_Reader("ContainerNumber")), New User(CInt(_Reader("UserId")), CStr(_Reader("fullName")), CStr(_Reader("UserName")), "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), CDate(_Reader("masterStamp")), CStr(_Reader("Direction")), CStr(_Reader("sealnumber")), New containertype(CInt(_Reader("containertypeid")), CStr(_Reader("containertypename")), CStr(IIf(_Reader("containertypecode") Is DBNull.Value, "", _Reader("containertypecode"))), CStr(IIf(_Reader("containertype") Is DBNull.Value, "", _Reader("containertype")))), CStr(_Reader("cepsrotation")), New port(CInt(_Reader("transitportId")), CStr(_Reader("transitportname")), CStr(_Reader("transitportcode")), "", ""), New terminal(CInt(_Reader("dischargeterminalid")), CStr(_Reader("dischargeterminalname")), Nothing, CStr(_Reader("dischargeterminalcode"))), CDate(IIf(_Reader("rotationdate") Is DBNull.Value, Now.Date, _Reader("rotationdate"))), CStr(_Reader("jobNumber")), CStr(_Reader("JobType")), CStr(_Reader("BoxFileNo")), New norrarix(0, New client(0, CStr(_Reader("clientname")), "", "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Date.MinValue, 0D), "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing), "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)

                        bls.Add(bl)
                    Loop
                    ' Reached only when the loop finishes normally; if a row throws, the Finally
                    ' block still closes the connection.
                    _Reader.Close()
                    Return bls
                End With
            End If
        Catch ex As Exception
            ' After the message box, execution falls through to Return Nothing, so rows already
            ' read are discarded and the caller sees the same result as a failed connection.
            MsgBox(ex.Message)
        Finally
            ' Connection is assigned only after connect() succeeds, so this check skips the close
            ' when connecting failed. Closing _cn here means every lookup leaves the shared
            ' connection closed and the next call must go through connect() again.
            If _Command.Connection IsNot Nothing Then _Command.Connection.Close()
            _Command.Dispose()
        End Try
        ' Reached only when connect() returned False or an exception was caught.
        Return Nothing
    End Function
    ''' <summary>
    ''' Uses the same column mapping as the container lookup but is keyed on job number. It also
    ''' sends the current user's id, and reads declaration number, container mix, unit counts,
    ''' department, estimate flag and free days from the row instead of using defaults.
    ''' </summary>
    Public Function selectmasterbyJobNumber(ByVal jobNo As String, ByVal dir As String) As ArrayList
        Dim _Reader As MySqlDataReader
        Dim _Command As New MySqlCommand


        Try
            If connect() Then
                With _Command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterbyJobNo"
                    .Parameters.AddWithValue("pJobNo", jobNo)
                    .Parameters.AddWithValue("pdirection", dir)
                    ' If user is Nothing, reading userid throws, and the method shows the error
                    ' and returns Nothing.
                    .Parameters.AddWithValue("pUserID", user.userid)

                    _Reader = .ExecuteReader
                    Dim bls As New ArrayList
                    Do While _Reader.Read
                        ' Here the norrarix argument is Nothing, while 20FT, 40FT, CAR_LCL,
                        ' Estimate and FreeDays come straight from columns, so each of those must
                        ' be non-null. DeptName is wrapped in a dept with id 0.
                        Dim bl As New OceanMaster(CInt(_Reader("OceanMasterId")), CDate(_Reader("ETA")), CStr(_Reader("Voyage")), CInt(_Reader("NoOfUnits")), CStr(_Reader("BillOfLading")), CStr(_Reader("BookingNumber")), CDate(_Reader("SailingDate")), New port(CInt(_Reader("loadingportid")), CStr(_Reader("loadingport")), CStr(_Reader("loadingportcode")), "", ""), New port(CInt(_Reader("PortOfDischargeId")), CStr(_Reader("dischargeport")), CStr(_Reader("dischargeportcode")), "", ""), New shippingline(CInt(_Reader("ShippingLineId")), CStr(IIf(_Reader("ShippinglineName") Is DBNull.Value, " ", _Reader("ShippinglineName"))), CStr(_Reader("Shippinglineaddress")), CStr(_Reader("Shippinglinecity")), CStr(IIf(_Reader("Shippinglineemail") Is DBNull.Value, "", _Reader("Shippinglineemail"))), CStr(_Reader("Shippinglinephone")), CStr(IIf(_Reader("Shippinglinepostcode") Is DBNull.Value, " ", _Reader("Shippinglinepostcode"))), CStr(_Reader("ShippinglineCarrierCode")), CStr(_Reader("Shippinglinecountry")), "", Nothing, 12, 0D), New shippingagent(CInt(_Reader("DestShipsAgId")), CStr(_Reader("destshipsagname")), "", "", "", "", "", "", ""), CDec(_Reader("GrossWeight")), CDec(_Reader("volume")), New shippingagent(CInt(_Reader("fagentid")), CStr(_Reader("fshippingagentname")), CStr(_Reader("fshippingagentaddress")), CStr(_Reader("fshippingagentcity")), "", CStr(_Reader("fshippingagentphone")), "", "", ""), New shippingagent(CInt(_Reader("dAgentId")), CStr(_Reader("dshippingagentname")), "", "", "", "", "", "", ""), CStr(IIf(_Reader("Status") Is DBNull.Value, " ", _Reader("Status"))), New terminal(CInt(_Reader("loadingTerminalId")), CStr(_Reader("loadingterminalName")), Nothing, ""), New vessel(CInt(_Reader("VesselId")), CStr(_Reader("vesselName")), Nothing, "", "", "", "", ""), CStr(_Reader("ContainerNumber")), New User(CInt(_Reader("UserId")), CStr(_Reader("fullName")), CStr(_Reader("UserName")), "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), CDate(_Reader("masterStamp")), CStr(_Reader("Direction")), CStr(_Reader("sealnumber")), New containertype(CInt(_Reader("containertypeid")), CStr(_Reader("containertypename")), CStr(IIf(_Reader("containertypecode") Is DBNull.Value, "", _Reader("containertypecode"))), CStr(IIf(_Reader("containertype") Is DBNull.Value, "", _Reader("containertype")))), CStr(_Reader("cepsrotation")), New port(CInt(_Reader("transitportId")), CStr(_Reader("transitportname")), CStr(_Reader("transitportcode")), "", ""), New terminal(CInt(_Reader("dischargeterminalid")), CStr(_Reader("dischargeterminalname")), Nothing, CStr(_Reader("dischargeterminalcode"))), CDate(IIf(_Reader("rotationdate") Is DBNull.Value, Now.Date, _Reader("rotationdate"))), CStr(_Reader("jobNumber")), CStr(_Reader("JobType")), CStr(_Reader("BoxFileNo")), Nothing, CStr(_Reader("DeclarationNumber")), CStr(_Reader("ContainerMix")), CInt(_Reader("20FT")), CInt(_Reader("40FT")), CInt(_Reader("CAR_LCL")), False, 0, 0, False, 0, 0, New dept(0, CStr(_Reader("DeptName")), Nothing), CBool(_Reader("Estimate")), Nothing, "", CInt(_Reader("FreeDays")))

                        bls.Add(bl)
                    Loop
                    _Reader.Close()
                    Return bls
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _Command.Connection IsNot Nothing Then _Command.Connection.Close()
            _Command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Finds a master by bill of lading and returns a placeholder OceanMaster carrying only its id
    ''' and container number. Its status is "Expected" and every other field is empty, zero or
    ''' Date.MinValue.
    ''' </summary>
    Public Function selectcontainernumberbyBOL(ByVal bol As String) As OceanMaster
        Dim _Reader As MySqlDataReader
        Dim _Command As New MySqlCommand


        Try
            If connect() Then
                With _Command
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' The @bol parameter keeps the value out of the SQL text. With no ORDER BY,
                    ' which row comes first when several masters share a bill of lading is up to
                    ' the server.
                    .CommandText = "select oceanmasterid,containernumber from oceanmasters where billoflading = @bol"
                    .Parameters.AddWithValue("@bol", bol)

                    _Reader = .ExecuteReader
                    Do While _Reader.Read
                        Dim bl As New OceanMaster(CInt(_Reader("OceanMasterId")), Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, CStr(_Reader("ContainerNumber")), Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)


                        ' Returning here ends the lookup after the first row, and the Finally
                        ' block still closes the connection. With no matching row, control reaches
                        ' the final Return Nothing, the same result as an error.
                        Return bl
                    Loop
                    _Reader.Close()
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _Command.Connection IsNot Nothing Then _Command.Connection.Close()
            _Command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists the containers of the master identified by this instance's own oceanmasterid. Each
    ''' entry is a placeholder holding only its id, container number and seal number.
    ''' </summary>
    Public Function selectMasterContainernumbers() As ArrayList
        Dim _Reader As MySqlDataReader
        Dim _Command As New MySqlCommand


        Try
            If connect() Then
                With _Command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectBLContainers"
                    ' oceanmasterid is read from the instance, not passed in, so it must be loaded
                    ' first. For example, an instance returned by selectcontainernumberbyBOL or
                    ' selectmasteridbyHBL already has its id set and can call this method.
                    .Parameters.AddWithValue("pMasterID", oceanmasterid)
                    _Reader = .ExecuteReader
                    Dim bls As New ArrayList
                    Do While _Reader.Read

                        ' sealNumber fills the same constructor position that the full lookups
                        ' fill from the sealnumber column; ETA, voyage and the related objects
                        ' stay at defaults.
                        Dim bl As New OceanMaster(CInt(_Reader("OceanMasterId")), Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, CStr(_Reader("ContainerNumber")), Nothing, Date.MinValue, "", CStr(_Reader("sealNumber")), Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)

                        bls.Add(bl)
                    Loop
                    _Reader.Close()
                    Return bls
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _Command.Connection IsNot Nothing Then _Command.Connection.Close()
            _Command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Maps a house id (norrarixid) to its master. The returned OceanMaster holds only
    ''' oceanmasterid, with an empty container number and all other fields at defaults.
    ''' </summary>
    Public Function selectmasteridbyHBL(ohid As Integer) As OceanMaster
        Dim _Reader As MySqlDataReader
        Dim _Command As New MySqlCommand


        Try
            If connect() Then
                With _Command
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' If the matched row's oceanmasterid is null, CInt throws and the method
                    ' returns Nothing through the Catch.
                    .CommandText = "select oceanmasterid from norrarixs where norrarixid = @ohid"
                    .Parameters.AddWithValue("@ohid", ohid)
                    _Reader = .ExecuteReader
                    Do While _Reader.Read
                        Dim bl As New OceanMaster(CInt(_Reader("OceanMasterId")), Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)


                        ' Only the first row is used, since norrarixid selects at most one
                        ' house.
                        Return bl
                    Loop
                    _Reader.Close()
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _Command.Connection IsNot Nothing Then _Command.Connection.Close()
            _Command.Dispose()
        End Try
        ' Also returned when no norrarixs row has this id, so callers cannot tell a missing house
        ' from a failed connection or a conversion error.
        Return Nothing
    End Function

End Class
