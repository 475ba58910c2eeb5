' Loads OceanMaster records from MySQL into ArrayLists, either by a free-text match on bill of
' lading or through stored procedures filtered by a date range. Each method opens the shared
' connection _cn through connect(), runs one command, builds one OceanMaster per reader row,
' closes the reader and returns the list. The Finally blocks close _cn after every call, so each
' call relies on connect() to open it again. A failed connect() or any caught exception gives
' Nothing rather than an empty list, so callers have to tell the two cases apart.
Imports MySql.Data.MySqlClient

Partial Public Class OceanMaster

    Public Function searchbyBillofLading(sql As String) As ArrayList
        Dim cmddetail As New MySqlCommand
        Dim readerdetail As MySqlDataReader
        Dim master As OceanMaster
        Dim baseQuery As String
        ' Every name here is ORed inside each token's group. Adding "bookingnumber" would turn the
        ' group for "AB" into (billoflading like @p0 or bookingnumber like @p0), with both columns
        ' sharing one parameter.
        Dim colNames() As String = {"billoflading"}
        Dim Mast As ArrayList
        Try

            If connect() Then
                With cmddetail
                    .Connection = _cn
                    ' Empty for the first token, so the query does not start with a stray ") or
                    ' (".
                    Dim paramOperator As String = ""
                    Dim colsOperator As String = ""
                    ' Gives each token its own parameter name: @p0, @p1, and so on.
                    Dim paramIndex As Integer = 0
                    baseQuery = ""
                    'Construct query string from colName and paramName values
                    For Each paramName As String In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        ' Extra spaces are dropped. Only a blank sql keeps one empty token, whose
                        ' "%%" parameter matches every row whose billoflading is not null.
                        baseQuery &= paramOperator
                        ' Reset for each token so its column list does not start with " or ".
                        colsOperator = ""
                        For Each colName As String In colNames
                            baseQuery = baseQuery & colsOperator & colName & " like @p" & paramIndex
                            colsOperator = " or "
                        Next
                        .Parameters.AddWithValue("@p" & paramIndex, "%" & paramName & "%")
                        paramIndex += 1
                        ' From the second token on, groups are joined by ") or (". Together with
                        ' the "((" and "))" added below, this keeps the parentheses balanced for
                        ' any token count.
                        paramOperator = ") or ("
                    Next
                    baseQuery = "select * from oceanmasters where ((" & baseQuery & "))"
                    .CommandText = baseQuery
                    .CommandType = CommandType.Text
                    Mast = New ArrayList
                    readerdetail = .ExecuteReader
                    While readerdetail.Read
                        ' Only ids are read for the related records. Port, shipping line, agents,
                        ' terminal, vessel and user are built from their id plus empty or fixed
                        ' placeholder values, so their names have to be loaded elsewhere.
                        ' containertype is passed as the raw column value. Transit port, discharge
                        ' terminal, rotation and job fields are left empty or Nothing. Column
                        ' values go to the constructor unconverted, so a DBNull is passed through
                        ' as is.
                        master = New OceanMaster(readerdetail.Item("OceanMasterId"), readerdetail.Item("eta"), readerdetail.Item("voyage"), readerdetail.Item("noofunits"), readerdetail.Item("billoflading"), readerdetail.Item("bookingnumber"), readerdetail.Item("sailingdate"), New port(readerdetail.Item("portofloadingid"), "", "", "", ""), New port(readerdetail.Item("portofdischargeid"), "", "", "", ""), New shippingline(readerdetail.Item("shippinglineid"), "", "", "", "", "", "", "", "", "", Nothing, 12, 0), New shippingagent(readerdetail.Item("destshipsagentid"), "", "", "", "", "", "", "", ""), readerdetail.Item("grossweight"), readerdetail.Item("volume"), New shippingagent(readerdetail.Item("forwardingagentid"), "", "", "", "", "", "", "", ""), New shippingagent(readerdetail.Item("destinationagentid"), "", "", "", "", "", "", "", ""), readerdetail.Item("status"), New terminal(readerdetail.Item("loadingterminalid"), "", Nothing, ""), New vessel(readerdetail.Item("vesselid"), "", Nothing, "", "", "", "", ""), readerdetail.Item("containernumber"), New User(readerdetail.Item("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), readerdetail.Item("masterstamp"), readerdetail.Item("direction"), readerdetail.Item("sealnumber"), readerdetail.Item("containertype"), "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
                        Mast.Add(master)
                    End While
                    readerdetail.Close()
                    Return Mast
                End With
            End If
        Catch ex As Exception
            ' Shows the error and then falls through to Return Nothing.
            MsgBox(ex.Message)
        Finally
            ' Runs after Return as well, so the shared connection _cn is closed after every call
            ' that connected, including successful ones.
            If cmddetail.Connection IsNot Nothing Then cmddetail.Connection.Close()
            cmddetail.Dispose()
        End Try
        ' Reached when connect() returns False or after a caught exception.
        Return Nothing
    End Function

    ''' <summary>
    ''' Runs the stored procedure selectmasterbyetaresource with the date range and the current
    ''' user's id. Unlike searchbyBillofLading, it fills names and codes of the related ports,
    ''' shipping line, agents, terminals, vessel, container type and user from columns the procedure
    ''' returns.
    ''' </summary>
    Public Function selectmasterbyetaResource(datefrom As Date, dateto As Date) As ArrayList
        Dim cmddetail As New MySqlCommand
        Dim readerdetail As MySqlDataReader
        Dim master As OceanMaster
        Dim Masters As ArrayList
        Try

            If connect() Then
                With cmddetail
                    .Connection = _cn
                    ' With StoredProcedure, CommandText is the procedure name. The parameter names
                    ' below must match the procedure's declared parameter names.
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterbyetaresource"
                    .Parameters.AddWithValue("pdate1", datefrom)
                    .Parameters.AddWithValue("pdate2", dateto)
                    ' user.userid is read at call time. The NoFreight variant sends no user id.
                    .Parameters.AddWithValue("pUserID", user.userid)
                    readerdetail = .ExecuteReader
                    Masters = New ArrayList
                    While readerdetail.Read
                        ' Only some columns are guarded against DBNull. ShippinglineName,
                        ' Shippinglinepostcode and Status fall back to a single space.
                        ' Shippinglineemail, containertypecode and containertype fall back to "".
                        ' rotationdate falls back to today's date via Now.Date. IIf evaluates both
                        ' branches, which here only means a second read of the column. Any other
                        ' column is passed unconverted.
                        master = New OceanMaster(readerdetail.Item("OceanMasterId"), readerdetail.Item("ETA"), readerdetail.Item("Voyage"), readerdetail.Item("NoOfUnits"), readerdetail.Item("BillOfLading"), readerdetail.Item("BookingNumber"), readerdetail.Item("SailingDate"), New port(readerdetail.Item("loadingportid"), readerdetail.Item("loadingport"), readerdetail.Item("loadingportcode"), "", ""), New port(readerdetail.Item("PortOfDischargeId"), readerdetail.Item("dischargeport"), readerdetail.Item("dischargeportcode"), "", ""), New shippingline(readerdetail.Item("ShippingLineId"), IIf(readerdetail.Item("ShippinglineName") Is DBNull.Value, " ", readerdetail.Item("ShippinglineName")), readerdetail.Item("Shippinglineaddress"), readerdetail.Item("Shippinglinecity"), IIf(readerdetail.Item("Shippinglineemail") Is DBNull.Value, "", readerdetail.Item("Shippinglineemail")), readerdetail.Item("Shippinglinephone"), IIf(readerdetail.Item("Shippinglinepostcode") Is DBNull.Value, " ", readerdetail.Item("Shippinglinepostcode")), readerdetail.Item("ShippinglineCarrierCode"), readerdetail.Item("Shippinglinecountry"), "", Nothing, 12, 0), New shippingagent(readerdetail.Item("DestShipsAgId"), readerdetail.Item("destshipsagname"), "", "", "", "", "", "", ""), readerdetail.Item("GrossWeight"), readerdetail.Item("volume"), New shippingagent(readerdetail.Item("fagentid"), readerdetail.Item("fshippingagentname"), readerdetail.Item("fshippingagentaddress"), readerdetail.Item("fshippingagentcity"), "", readerdetail.Item("fshippingagentphone"), "", "", ""), New shippingagent(readerdetail.Item("dAgentId"), readerdetail.Item("dshippingagentname"), "", "", "", "", "", "", ""), IIf(readerdetail.Item("Status") Is DBNull.Value, " ", readerdetail.Item("Status")), New terminal(readerdetail.Item("loadingTerminalId"), readerdetail.Item("loadingterminalName"), Nothing, ""), New vessel(readerdetail.Item("VesselId"), readerdetail.Item("vesselName"), Nothing, "", "", "", "", ""), readerdetail.Item("ContainerNumber"), New User(readerdetail.Item("UserId"), readerdetail.Item("fullName"), readerdetail.Item("UserName"), "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), readerdetail.Item("masterStamp"), readerdetail.Item("Direction"), readerdetail.Item("sealnumber"), New containertype(readerdetail.Item("containertypeid"), readerdetail.Item("containertypename"), IIf(readerdetail.Item("containertypecode") Is DBNull.Value, "", readerdetail.Item("containertypecode")), IIf(readerdetail.Item("containertype") Is DBNull.Value, "", readerdetail.Item("containertype"))), readerdetail.Item("cepsrotation"), New port(readerdetail.Item("transitportId"), readerdetail.Item("transitportname"), readerdetail.Item("transitportcode"), "", ""), New terminal(readerdetail.Item("dischargeterminalid"), readerdetail.Item("dischargeterminalname"), Nothing, readerdetail.Item("dischargeterminalcode")), IIf(readerdetail.Item("rotationdate") Is DBNull.Value, Now.Date, readerdetail.Item("rotationdate")), readerdetail.Item("jobNumber"), readerdetail.Item("JobType"), readerdetail.Item("BoxFileNo"), Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
                        Masters.Add(master)
                    End While
                    ' Closed before returning. The Finally block below still runs and closes _cn.
                    readerdetail.Close()
                    Return Masters
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The connection is closed on success, on a caught exception, and when connect()
            ' failed but _cn was already assigned.
            If cmddetail.Connection IsNot Nothing Then cmddetail.Connection.Close()
            cmddetail.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Works like selectmasterbyetaResource but calls selectmasterbyetaresourceNoFreight with only
    ''' the two dates. The row mapping is identical, so a column change in one mapping has to be
    ''' made in both.
    ''' </summary>
    Public Function selectmasterbyetaResourceNoFreight(datefrom As Date, dateto As Date) As ArrayList
        Dim cmddetail As New MySqlCommand
        Dim readerdetail As MySqlDataReader
        Dim master As OceanMaster
        Dim Masters As ArrayList
        Try

            If connect() Then
                With cmddetail
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterbyetaresourceNoFreight"
                    .Parameters.AddWithValue("pdate1", datefrom)
                    .Parameters.AddWithValue("pdate2", dateto)
                    ' The reader must return every column named in the mapping below. A missing
                    ' column throws, lands in the Catch, and the call returns Nothing.
                    readerdetail = .ExecuteReader
                    Masters = New ArrayList
                    While readerdetail.Read
                        ' Same DBNull fallbacks as in selectmasterbyetaResource: a single space
                        ' for name, postcode and status; "" for email and the container type
                        ' codes; today's date for rotationdate.
                        master = New OceanMaster(readerdetail.Item("OceanMasterId"), readerdetail.Item("ETA"), readerdetail.Item("Voyage"), readerdetail.Item("NoOfUnits"), readerdetail.Item("BillOfLading"), readerdetail.Item("BookingNumber"), readerdetail.Item("SailingDate"), New port(readerdetail.Item("loadingportid"), readerdetail.Item("loadingport"), readerdetail.Item("loadingportcode"), "", ""), New port(readerdetail.Item("PortOfDischargeId"), readerdetail.Item("dischargeport"), readerdetail.Item("dischargeportcode"), "", ""), New shippingline(readerdetail.Item("ShippingLineId"), IIf(readerdetail.Item("ShippinglineName") Is DBNull.Value, " ", readerdetail.Item("ShippinglineName")), readerdetail.Item("Shippinglineaddress"), readerdetail.Item("Shippinglinecity"), IIf(readerdetail.Item("Shippinglineemail") Is DBNull.Value, "", readerdetail.Item("Shippinglineemail")), readerdetail.Item("Shippinglinephone"), IIf(readerdetail.Item("Shippinglinepostcode") Is DBNull.Value, " ", readerdetail.Item("Shippinglinepostcode")), readerdetail.Item("ShippinglineCarrierCode"), readerdetail.Item("Shippinglinecountry"), "", Nothing, 12, 0), New shippingagent(readerdetail.Item("DestShipsAgId"), readerdetail.Item("destshipsagname"), "", "", "", "", "", "", ""), readerdetail.Item("GrossWeight"), readerdetail.Item("volume"), New shippingagent(readerdetail.Item("fagentid"), readerdetail.Item("fshippingagentname"), readerdetail.Item("fshippingagentaddress"), readerdetail.Item("fshippingagentcity"), "", readerdetail.Item("fshippingagentphone"), "", "", ""), New shippingagent(readerdetail.Item("dAgentId"), readerdetail.Item("dshippingagentname"), "", "", "", "", "", "", ""), IIf(readerdetail.Item("Status") Is DBNull.Value, " ", readerdetail.Item("Status")), New terminal(readerdetail.Item("loadingTerminalId"), readerdetail.Item("loadingterminalName"), Nothing, ""), New vessel(readerdetail.Item("VesselId"), readerdetail.Item("vesselName"), Nothing, "", "", "", "", ""), readerdetail.Item("ContainerNumber"), New User(readerdetail.Item("UserId"), readerdetail.Item("fullName"), readerdetail.Item("UserName"), "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), readerdetail.Item("masterStamp"), readerdetail.Item("Direction"), readerdetail.Item("sealnumber"), New containertype(readerdetail.Item("containertypeid"), readerdetail.Item("containertypename"), IIf(readerdetail.Item("containertypecode") Is DBNull.Value, "", readerdetail.Item("containertypecode")), IIf(readerdetail.Item("containertype") Is DBNull.Value, "", readerdetail.Item("containertype"))), readerdetail.Item("cepsrotation"), New port(readerdetail.Item("transitportId"), readerdetail.Item("transitportname"), readerdetail.Item("transitportcode"), "", ""), New terminal(readerdetail.Item("dischargeterminalid"), readerdetail.Item("dischargeterminalname"), Nothing, readerdetail.Item("dischargeterminalcode")), IIf(readerdetail.Item("rotationdate") Is DBNull.Value, Now.Date, readerdetail.Item("rotationdate")), readerdetail.Item("jobNumber"), readerdetail.Item("JobType"), readerdetail.Item("BoxFileNo"), Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
                        Masters.Add(master)
                    End While
                    readerdetail.Close()
                    Return Masters
                End With
            End If
        Catch ex As Exception
            ' Shows the error, and the method then returns Nothing after the Finally block.
            MsgBox(ex.Message)
        Finally
            If cmddetail.Connection IsNot Nothing Then cmddetail.Connection.Close()
            cmddetail.Dispose()
        End Try
        ' Reached when connect() returns False or after a caught exception, never with a partial
        ' list.
        Return Nothing
    End Function

End Class
