' These are the OceanMaster database methods for a MySQL backend. Each method follows the same
' path: it calls connect(), binds a fresh MySqlCommand to the shared _cn, runs a stored procedure
' (or one SQL text query), shows any exception with MsgBox and closes the connection in Finally.
' The select methods turn each reader row into a new OceanMaster and return the rows as an
' ArrayList. The edit methods send the current instance's own properties, so callers must fill
' that instance, including its nested port, agent, terminal, vessel, user, container type and
' department objects, before calling. The correction and update methods need only the ids they
' receive as arguments.
Imports MySql.Data.MySqlClient

Partial Public Class OceanMaster

    ''' <summary>
    ''' Runs the CorrectshipmentcontainerNo procedure for one master id. It returns True only when
    ''' the call finishes without an exception, and False when connect() fails or the procedure
    ''' raises.
    ''' </summary>
    Public Function CorrectshipmentcontainerNo(masterID As Integer) As Boolean
        Dim cmd As New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "CorrectshipmentcontainerNo"
                    .Parameters.AddWithValue("pMasterID", masterID)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally also runs after Return True, so the connection is closed on every path.
            ' cmd.Connection is assigned only inside the If, so it is Nothing when connect()
            ' returned False, and then no Close is attempted.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        ' Reached only when connect() returned False, because both the success and the error paths
        ' have already returned.
        Return False
    End Function
    ''' <summary>
    ''' Follows the same pattern and return rules as CorrectshipmentcontainerNo, but calls the
    ''' CorrectshipmentTruckNo procedure.
    ''' </summary>
    Public Function CorrectshipmentTruckNo(masterID As Integer) As Boolean
        Dim cmd As New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "CorrectshipmentTruckNo"
                    .Parameters.AddWithValue("pMasterID", masterID)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Lists manifest masters for a month and year, which are passed to the procedure as the given
    ''' strings. It returns an empty list when no rows match and Nothing when connect() fails or an
    ''' error occurs, so callers must tell these two cases apart.
    ''' </summary>
    Public Function selectmasterManifest(ByVal month As String, ByVal year As String) As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Dim oceanmaster As OceanMaster
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmanifestList"
                    .Parameters.AddWithValue("pmonth", month)
                    .Parameters.AddWithValue("pyear", year)
                    'execute command
                    rd = .ExecuteReader
                    Dim mylist As New ArrayList
                    While rd.Read

                        ' Only id, eta, voyage, bill of lading and container number come from the
                        ' row; status is fixed to "Expected" and every other argument is a
                        ' placeholder. Loading port and shipping line are Nothing here, unlike the
                        ' interval and by-BL variants, so code that reads their names needs one of
                        ' those methods instead.
                        oceanmaster = New OceanMaster(rd("OceanMasterId"), rd("eta"), rd("voyage"), 0, rd("billoflading"), "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, rd("containernumber"), Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
                        mylist.Add(oceanmaster)
                    End While

                    ' The reader is closed before Return; the Finally block then closes the
                    ' connection the reader used.
                    rd.Close()
                    Return mylist
                End With
            End If
        Catch ex As Exception
            ' After the message, control leaves the Try and reaches Return Nothing.
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Works like selectmasterManifest but filters on a date range passed as Date parameters. Each
    ''' row also carries the loading port name and the shipping line name, and the command is
    ''' disposed in Finally.
    ''' </summary>
    Public Function selectmasterManifest_interval(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Dim oceanmaster As OceanMaster
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmanifestListInterval"
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    'execute command
                    rd = .ExecuteReader
                    Dim mylist As New ArrayList
                    While rd.Read
                        ' The port and shipping line built here have id 0 and hold only a name.
                        ' editoceanmaster reads portofdischarge.portid and other nested ids that
                        ' are Nothing on these objects, so the objects must be filled further
                        ' before any edit call.
                        oceanmaster = New OceanMaster(rd("OceanMasterId"), rd("eta"), rd("voyage"), 0, rd("billoflading"), "",
                                                      Nothing, New port(0, rd("loadingport"), "", "", ""),
                                                      Nothing,
                                                      New shippingline(0, rd("Shippinglinename"), "", "", "", "", "", "", "", "", Nothing, 12, 0),
                                                      Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, rd("containernumber"), Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
                        mylist.Add(oceanmaster)
                    End While

                    rd.Close()
                    Return mylist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            ' Dispose runs after Close on every path, including the early return of the list.
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the same row shape as selectmasterManifest_interval, filtered by bill of lading.
    ''' blNo is sent unchanged, while updateBillOfLadingNumber stores numbers in upper case, so a
    ''' match may depend on the caller passing upper-case text.
    ''' </summary>
    Public Function selectmasterManifestByBL(blNo As String) As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Dim oceanmaster As OceanMaster
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmanifestListByBL"
                    .Parameters.AddWithValue("pBilloflading", blNo)
                    'execute command
                    rd = .ExecuteReader
                    Dim mylist As New ArrayList
                    While rd.Read
                        oceanmaster = New OceanMaster(rd("OceanMasterId"), rd("eta"), rd("voyage"), 0, rd("billoflading"), "",
                                                      Nothing, New port(0, rd("loadingport"), "", "", ""),
                                                      Nothing,
                                                      New shippingline(0, rd("Shippinglinename"), "", "", "", "", "", "", "", "", Nothing, 12, 0),
                                                      Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, rd("containernumber"), Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
                        mylist.Add(oceanmaster)
                    End While

                    rd.Close()
                    Return mylist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached when connect() returns False or after an exception has been shown.
        Return Nothing

    End Function
    ''' <summary>
    ''' Saves every editable field of this instance through the editoceanmaster procedure. Each
    ''' nested object read below, from portofloading to Dept, must be non-Nothing, and so must
    ''' CEPSRotation. Otherwise the exception is raised while the parameters are being built, the
    ''' message is shown and False is returned before anything runs.
    ''' </summary>
    Public Function editoceanmaster() As Boolean

        Dim cmd As New MySqlCommand
        Try
            ' When connect() returns False no Return statement runs, so the function ends with
            ' Boolean's default value, False.
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editoceanmaster"
                    ' The parameter names must match the procedure's parameter names. AddWithValue
                    ' infers each MySQL type from the .NET type of the property.
                    .Parameters.AddWithValue("poceanmasterid", oceanmasterid)
                    .Parameters.AddWithValue("peta", eta)
                    .Parameters.AddWithValue("pnoofunits", noofunits)
                    .Parameters.AddWithValue("pbilloflading", billoflading)
                    .Parameters.AddWithValue("pbookingnumber", bookingnumber)
                    .Parameters.AddWithValue("psailingdate", sailingdate)
                    .Parameters.AddWithValue("pportofloadingid", portofloading.portid)
                    .Parameters.AddWithValue("pportofdischargeid", portofdischarge.portid)
                    .Parameters.AddWithValue("pshippinglineid", shippingline.shippinglineid)
                    .Parameters.AddWithValue("pdestshipsagentid", destshipsagent.shippingagentid)
                    .Parameters.AddWithValue("pgrossweight", grossweight)
                    .Parameters.AddWithValue("pvolume", volume)
                    .Parameters.AddWithValue("pforwardingagentid", forwardingagent.shippingagentid)
                    .Parameters.AddWithValue("pdestinationagentid", destinationagent.shippingagentid)
                    .Parameters.AddWithValue("ploadingterminalid", loadingterminal.terminalid)
                    .Parameters.AddWithValue("pvesselid", mastervessel.vesselid)
                    .Parameters.AddWithValue("pcontainernumber", containernumber)
                    .Parameters.AddWithValue("pdirection", direction)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pvoyage", voyage)
                    .Parameters.AddWithValue("pstamp", stamp)

                    .Parameters.AddWithValue("psealnumber", sealnumber)
                    .Parameters.AddWithValue("pcontainertypeid", mycontainertype.containertypeid)
                    ' The rotation is stored in upper case; editoceanmasterTransit does the same,
                    ' so both save paths store the same form.
                    .Parameters.AddWithValue("pcepsRotation", CEPSRotation.ToUpper)
                    .Parameters.AddWithValue("ptransitport", portoftransit.portid)
                    .Parameters.AddWithValue("pdischargeterminal", dischargeterminal.terminalid)
                    .Parameters.AddWithValue("protationDate", rotationDate)

                    .Parameters.AddWithValue("pBoxFileNo", BoxFileNo)
                    .Parameters.AddWithValue("pContainerMix", ContainerMix)
                    .Parameters.AddWithValue("pAirFreight", Airfreight)
                    .Parameters.AddWithValue("pFCL", FCL)
                    .Parameters.AddWithValue("pLCL", LCL)
                    .Parameters.AddWithValue("pCARLCL", CARLCL)
                    .Parameters.AddWithValue("pJobType", JobType)
                    .Parameters.AddWithValue("pEstimateBL", EstimateBL)
                    ' p20FT is fed from T20FT and p40FT from F40FT.
                    .Parameters.AddWithValue("p20FT", T20FT)
                    .Parameters.AddWithValue("p40FT", F40FT)
                    .Parameters.AddWithValue("pDeptID", Dept.deptid)

                    'execute command
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Updates only the discharge terminal of the master named by oceanmasterid. It needs
    ''' dischargeterminal set, and like the other edits it returns False when connect() fails.
    ''' </summary>
    Public Function editoceanmasterTerminal() As Boolean

        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editoceanmasterTerminal"
                    .Parameters.AddWithValue("poceanmasterid", oceanmasterid)
                    .Parameters.AddWithValue("pdischargeterminalID", dischargeterminal.terminalid)

                    'execute command
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Uses only its arguments and no instance state, setting the free days for one client and
    ''' shipping line pair. It returns True when the call completes and False on an exception or a
    ''' failed connect.
    ''' </summary>
    Public Function UpdateClientShippinglineFreeDays(clID As Integer, ShpLinID As Integer, freedys As Integer) As Boolean

        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "UpdateClientShippinglineFreeDays"
                    .Parameters.AddWithValue("pFreedays", freedys)
                    .Parameters.AddWithValue("pClientID", clID)
                    .Parameters.AddWithValue("pShipLineID", ShpLinID)

                    'execute command
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Stores an upper-cased bill of lading for the given id. A Nothing vBL makes ToUpper throw
    ''' inside the Try, so the message is shown and False is returned.
    ''' </summary>
    Public Function updateBillOfLadingNumber(ohseID As Integer, vBL As String) As Boolean

        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "updateBillOfLadingNumber"
                    .Parameters.AddWithValue("pBL", vBL.ToUpper)
                    .Parameters.AddWithValue("pNorrarixID", ohseID)

                    'execute command
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Saves the same core fields as editoceanmaster but through the editoceanmasterTransit
    ''' procedure. It leaves out AirFreight, FCL and LCL, and adds the transit flag, declaration
    ''' number, job attribute and free demurrage days. The same non-Nothing rules apply to the
    ''' nested objects and CEPSRotation.
    ''' </summary>
    Public Function editoceanmasterTransit(ByVal trnst As Boolean) As Boolean

        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editoceanmasterTransit"
                    .Parameters.AddWithValue("poceanmasterid", oceanmasterid)
                    .Parameters.AddWithValue("peta", eta)
                    .Parameters.AddWithValue("pnoofunits", noofunits)
                    .Parameters.AddWithValue("pbilloflading", billoflading)
                    .Parameters.AddWithValue("pbookingnumber", bookingnumber)
                    .Parameters.AddWithValue("psailingdate", sailingdate)
                    .Parameters.AddWithValue("pportofloadingid", portofloading.portid)
                    .Parameters.AddWithValue("pportofdischargeid", portofdischarge.portid)
                    .Parameters.AddWithValue("pshippinglineid", shippingline.shippinglineid)
                    .Parameters.AddWithValue("pdestshipsagentid", destshipsagent.shippingagentid)
                    .Parameters.AddWithValue("pgrossweight", grossweight)
                    .Parameters.AddWithValue("pvolume", volume)
                    .Parameters.AddWithValue("pforwardingagentid", forwardingagent.shippingagentid)
                    .Parameters.AddWithValue("pdestinationagentid", destinationagent.shippingagentid)
                    .Parameters.AddWithValue("pstamp", stamp)
                    .Parameters.AddWithValue("ploadingterminalid", loadingterminal.terminalid)
                    .Parameters.AddWithValue("pvesselid", mastervessel.vesselid)
                    .Parameters.AddWithValue("pcontainernumber", containernumber)
                    .Parameters.AddWithValue("pdirection", direction)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pvoyage", voyage)

                    .Parameters.AddWithValue("psealnumber", sealnumber)
                    .Parameters.AddWithValue("pcontainertypeid", mycontainertype.containertypeid)
                    .Parameters.AddWithValue("pcepsRotation", CEPSRotation.ToUpper)
                    .Parameters.AddWithValue("ptransitport", portoftransit.portid)
                    .Parameters.AddWithValue("pdischargeterminal", dischargeterminal.terminalid)
                    .Parameters.AddWithValue("protationDate", rotationDate)

                    ' The transit flag comes from the argument rather than from the instance, so
                    ' the caller chooses it for each save.
                    .Parameters.AddWithValue("ptransit", trnst)

                    .Parameters.AddWithValue("pJobType", JobType)
                    .Parameters.AddWithValue("pBoxFileNo", BoxFileNo)
                    .Parameters.AddWithValue("pDeclarationNumber", DeclarationNumber)
                    .Parameters.AddWithValue("pContainerMix", ContainerMix)
                    .Parameters.AddWithValue("pCARLCL", CARLCL)
                    .Parameters.AddWithValue("pDeptID", Dept.deptid)
                    .Parameters.AddWithValue("p20FT", T20FT)
                    .Parameters.AddWithValue("p40FT", F40FT)
                    .Parameters.AddWithValue("pJobAttribute", JobAttrib)
                    .Parameters.AddWithValue("pEstimateBL", EstimateBL)
                    ' Sends FreeDemurrageDays, which editoceanmaster never passes, so only this
                    ' path saves free days on the master.
                    .Parameters.AddWithValue("pFreeDays", FreeDemurrageDays)

                    'execute command
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Loads one master with all its related objects by running an SQL text query. It returns a
    ''' list that is empty when no row matches, Nothing after an exception, and Nothing when
    ''' connect() fails, because a reference-returning function ends with Nothing.
    ''' </summary>
    Public Function selectoceanmasterbyid(ByVal sid As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Dim myocm As OceanMaster
        Dim mylist As ArrayList
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' CommandType is first set to StoredProcedure and then reset to Text on the
                    ' next line. The later setting wins, so the text runs as a query; if the
                    ' procedure type were kept, the whole query string would be treated as a
                    ' procedure name.
                    .CommandText = "select * from oceanmasters where id = @sid"
                    .CommandType = CommandType.Text
                    ' The id is bound as the @sid parameter rather than joined into the query
                    ' text.
                    .Parameters.AddWithValue("@sid", sid)
                    mylist = New ArrayList()
                    'execute command
                    rd = .ExecuteReader

                    While rd.Read
                        ' Only shipping line name, email and postcode, status and rotationdate are
                        ' checked for DBNull. A null rotationdate becomes today's date, so a
                        ' missing rotation date reads back as the current day. Other columns are
                        ' passed as read, and the arguments after the discharge terminal are
                        ' placeholders, matching the manifest selects.
                        myocm = New OceanMaster(rd("OceanMasterId"), rd("ETA"), rd("Voyage"), rd("NoOfUnits"), rd("BillOfLading"), rd("BookingNumber"), rd("SailingDate"),
                                                New port(rd("loadingportid"), rd("loadingport"), rd("loadingportcode"), "", ""),
                                                New port(rd("PortOfDischargeId"), rd("dischargeport"), rd("dischargeportcode"), "", ""),
                                                New shippingline(rd("ShippingLineId"), IIf(rd("ShippinglineName") Is DBNull.Value, " ", rd("ShippinglineName")), rd("Shippinglineaddress"), rd("Shippinglinecity"), IIf(rd("Shippinglineemail") Is DBNull.Value, "", rd("Shippinglineemail")), rd("Shippinglinephone"), IIf(rd("Shippinglinepostcode") Is DBNull.Value, " ", rd("Shippinglinepostcode")), rd("ShippinglineCarrierCode"), rd("Shippinglinecountry"), "", Nothing, 12, 0),
                                                New shippingagent(rd("DestShipsAgId"), rd("destshipsagname"), "", "", "", "", "", "", ""),
                                                rd("GrossWeight"), rd("volume"),
                                                New shippingagent(rd("fagentid"), rd("fshippingagentname"), rd("fshippingagentaddress"), rd("fshippingagentcity"), "", rd("fshippingagentphone"), "", "", ""),
                                                New shippingagent(rd("dAgentId"), rd("dshippingagentname"), "", "", "", "", "", "", ""),
                                                IIf(rd("Status") Is DBNull.Value, " ", rd("Status")),
                                                New terminal(rd("loadingTerminalId"), rd("loadingterminalName"), Nothing, ""),
                                                New vessel(rd("VesselId"), rd("vesselName"), Nothing, "", "", "", "", ""), rd("ContainerNumber"),
                                                New User(rd("UserId"), rd("fullName"), rd("UserName"), "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), rd("masterStamp"),
                                                rd("Direction"), rd("sealnumber"),
                                                New containertype(rd("containertypeid"), "", "", ""),
                                                rd("cepsrotation"),
                                                New port(rd("transitportId"), rd("transitportname"), rd("transitportcode"), "", ""),
                                                New terminal(rd("dischargeterminalid"), rd("dischargeterminalname"), Nothing, rd("dischargeterminalcode")), IIf(rd("rotationdate") Is DBNull.Value, Now.Date, rd("rotationdate")),
                                                "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
                        ' There is at most one row per id in practice, but every row returned by
                        ' the query is still added.
                        mylist.Add(myocm)
                    End While
                    ' The reader is closed before returning the list; the connection is closed in
                    ' Finally.
                    rd.Close()
                    Return mylist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try

    End Function


End Class
