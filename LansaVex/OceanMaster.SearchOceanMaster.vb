' Finds ocean shipment records by splitting a search string on spaces and matching each word, with
' LIKE, against a fixed set of columns. Each word becomes its own numbered parameter, and its
' column tests are joined with OR. The word groups are joined with OR too, so a row matches when
' any word appears in any listed column. Every function opens the shared connection `_cn` through
' `connect()` and turns each row into an `OceanMaster` in an `ArrayList`. It returns Nothing when
' `connect()` fails or an exception is caught. The second and third functions also close `_cn` in
' their Finally block.
Imports MySql.Data.Mysqlclient
Imports System.Data
Imports MySql.Data
Imports MimeKit
Imports MailKit
Imports MailKit.Net.Imap
Imports MailKit.Net.Smtp
Imports MailKit.Search
Imports MailKit.Security
Partial Public Class OceanMaster

    Function searchoceanmaster(sql As String, dir As String) As ArrayList
        Using cmd As New MySqlCommand
            Try
                If connect() Then
                    With cmd
                        .Connection = _cn
                        Dim clause As String = ""
                        Dim orclause As String = ""

                        Dim sqlText As String = ""
                        Dim par As String() = {"BookingNumber", "BillOfLading"}
                        Dim pn As Integer = 0
                        ' A blank input is replaced by one empty word so the loop still runs once;
                        ' otherwise the final text would contain an empty "(())", which is not
                        ' valid SQL. RemoveEmptyEntries drops the gaps left by repeated spaces,
                        ' but only the space character splits words, so a tab stays inside a word.
                        For Each tx As String In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))

                            ' `clause` is empty before the first word and ") or (" afterwards, so
                            ' together with the "((" and "))" added later every word group sits in
                            ' its own balanced parentheses.
                            sqlText &= clause
                            ' Reset for each word so the first column of a group gets no leading "
                            ' or ".
                            orclause = ""
                            ' The word is wrapped as "%word%" and bound as a parameter, so it
                            ' matches anywhere in the column. An empty word, kept only for a blank
                            ' input, binds "%%", which matches every non-null value.
                            .Parameters.AddWithValue("@p" & pn, "%" & tx & "%")
                            For Each s As String In par
                                sqlText &= orclause & s & " like @p" & pn
                                orclause = " or "
                            Next
                            pn += 1
                            clause = ") or ("
                        Next
                        ' The direction test is ANDed outside all the word groups, so it limits
                        ' every match rather than just one word's group.
                        sqlText = "select * from vwclientshipmentall where direction = @dir and ((" & sqlText & "))"
                        ' Parameters are bound by name, so adding @dir after the word parameters
                        ' does not affect how they line up with the text.
                        .Parameters.AddWithValue("@dir", dir)
                        .CommandText = sqlText
                        .CommandType = CommandType.Text
                        Dim lst As New ArrayList
                        Dim _read As MySqlDataReader = .ExecuteReader
                        While _read.Read
                            ' Only the shipping line name, email and postcode are checked for
                            ' DBNull and replaced with " " or "". The other columns are passed
                            ' exactly as read. The last four arguments are fixed values, not read
                            ' from the row.
                            Dim shpln As New shippingline(_read("ShippingLineId"), If(_read("ShippinglineName") Is DBNull.Value, " ", _read("ShippinglineName")), _read("Shippinglineaddress"), _read("Shippinglinecity"), If(_read("Shippinglineemail") Is DBNull.Value, "", _read("Shippinglineemail")), _read("Shippinglinephone"), If(_read("Shippinglinepostcode") Is DBNull.Value, " ", _read("Shippinglinepostcode")), _read("ShippinglineCarrierCode"), _read("Shippinglinecountry"), "", Nothing, 12, 0D)
                            ' The `CInt` conversions on the port and agent id columns raise an
                            ' exception on DBNull; that ends the whole search through the Catch,
                            ' and the function returns Nothing. The `User` gets only its id, full
                            ' name and user name from the row; all its flags are fixed constants.
                            Dim _ocean As New OceanMaster(_read("OceanMasterId"), _read("ETA"), _read("Voyage"), _read("NoOfUnits"), _read("BillOfLading"), _read("BookingNumber"), _read("SailingDate"), New port(CInt(_read("loadingportid")), _read("loadingport"), _read("loadingportcode"), "", ""), New port(CInt(_read("PortOfDischargeId")), _read("dischargeport"), _read("dischargeportcode"), "", ""), shpln, New shippingagent(CInt(_read("DestShipsAgId")), _read("destshipsagname"), "", "", "", "", "", "", ""), _read("GrossWeight"), _read("volume"), New shippingagent(CInt(_read("fagentid")), _read("fshippingagentname"), _read("fshippingagentaddress"), _read("fshippingagentcity"), "", _read("fshippingagentphone"), "", "", ""), New shippingagent(CInt(_read("dAgentId")), _read("dshippingagentname"), "", "", "", "", "", "", ""), IIf(_read("Status") Is DBNull.Value, " ", _read("Status")), New terminal(_read("loadingTerminalId"), _read("loadingterminalName"), Nothing, ""), New vessel(_read("VesselId"), _read("vesselName"), Nothing, "", "", "", "", ""), _read("ContainerNumber"), New User(_read("UserId"), _read("fullName"), _read("UserName"), "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), _read("masterStamp"), _read("Direction"), _read("sealnumber"), New containertype(_read("containertypeid"), _read("containertypename"), If(_read("containertypecode") Is DBNull.Value, "", _read("containertypecode")), If(_read("containertype") Is DBNull.Value, "", _read("containertype"))), _read("cepsrotation"), New port(CInt(_read("transitportId")), _read("transitportname"), _read("transitportcode"), "", ""), New terminal(_read("dischargeterminalid"), _read("dischargeterminalname"), Nothing, _read("dischargeterminalcode")), _read("rotationdate"), _read("jobNumber"), _read("JobType"), _read("BoxFileNo"), Nothing, _read("DeclarationNumber"), _read("ContainerMix"), Nothing, Nothing, _read("CAR_LCL"), False, Nothing, Nothing, _read("AirFreight"), _read("LCL"), _read("FCL"), New Dept(Nothing, _read("DeptName"), Nothing), CBool(_read("Estimate")), Nothing, "", _read("FreeDays"))
                            lst.Add(_ocean)
                        End While
                        ' A MySQL connection allows only one open reader at a time, so the reader
                        ' is closed before returning, which frees `_cn` for the next command.
                        _read.Close()
                        Return lst
                    End With
                End If
            Catch ex As Exception
                ' After showing the message, execution falls through to `Return Nothing`. Callers
                ' therefore see Nothing for a failure, which is different from an empty list
                ' meaning no matches.
                MsgBox(ex.Message)
            End Try
        End Using
        ' Reached when `connect()` returns False or after the Catch. This overload does not close
        ' `_cn` on any path.
        Return Nothing
    End Function

    ''' <summary>
    ''' Searches eight columns with no direction filter. Because ETA and SailingDate are among them,
    ''' a numeric word can also match part of a date's text.
    ''' </summary>
    Function searchoceanmaster(sql As String) As ArrayList
        Using cmd As New MySqlCommand
            Try
                If connect() Then
                    With cmd
                        .Connection = _cn
                        Dim clause As String = ""
                        Dim orclause As String = ""

                        Dim sqlText As String = ""
                        Dim par As String() = {"ETA", "BookingNumber", "BillOfLading", "SailingDate", "voyage", "sealnumber", "VesselName", "ContainerNumber"}
                        Dim pn As Integer = 0
                        For Each tx As String In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))

                            sqlText &= clause
                            orclause = ""
                            .Parameters.AddWithValue("@p" & pn, "%" & tx & "%")
                            For Each s As String In par
                                sqlText &= orclause & s & " like @p" & pn
                                orclause = " or "
                            Next
                            pn += 1
                            clause = ") or ("
                        Next
                        ' The view that the overload above reads, which names each column as the reader reads it.
                        sqlText = "select * from vwclientshipmentall where ((" & sqlText & "))"
                        .CommandText = sqlText
                        .CommandType = CommandType.Text
                        Dim lst As New ArrayList
                        Dim _read As MySqlDataReader = .ExecuteReader
                        While _read.Read
                            Dim shpln As New shippingline(_read("ShippingLineId"), If(_read("ShippinglineName") Is DBNull.Value, " ", _read("ShippinglineName")), _read("Shippinglineaddress"), _read("Shippinglinecity"), If(_read("Shippinglineemail") Is DBNull.Value, "", _read("Shippinglineemail")), _read("Shippinglinephone"), If(_read("Shippinglinepostcode") Is DBNull.Value, " ", _read("Shippinglinepostcode")), _read("ShippinglineCarrierCode"), _read("Shippinglinecountry"), "", Nothing, 12, 0D)
                            ' The shipping line, ports, agents, terminals, vessel, user and
                            ' container type are built just as in the overload above. From the
                            ' rotation date onward, though, every argument is a fixed default
                            ' instead of a row value, and the last argument is 7 rather than the
                            ' row's FreeDays. Results from this search therefore carry no job,
                            ' declaration or department data.
                            Dim _ocean As New OceanMaster(_read("OceanMasterId"), _read("ETA"), _read("Voyage"), _read("NoOfUnits"), _read("BillOfLading"), _read("BookingNumber"), _read("SailingDate"), New port(CInt(_read("loadingportid")), _read("loadingport"), _read("loadingportcode"), "", ""), New port(CInt(_read("PortOfDischargeId")), _read("dischargeport"), _read("dischargeportcode"), "", ""), shpln, New shippingagent(CInt(_read("DestShipsAgId")), _read("destshipsagname"), "", "", "", "", "", "", ""), _read("GrossWeight"), _read("volume"), New shippingagent(CInt(_read("fagentid")), _read("fshippingagentname"), _read("fshippingagentaddress"), _read("fshippingagentcity"), "", _read("fshippingagentphone"), "", "", ""), New shippingagent(CInt(_read("dAgentId")), _read("dshippingagentname"), "", "", "", "", "", "", ""), IIf(_read("Status") Is DBNull.Value, " ", _read("Status")), New terminal(_read("loadingTerminalId"), _read("loadingterminalName"), Nothing, ""), New vessel(_read("VesselId"), _read("vesselName"), Nothing, "", "", "", "", ""), _read("ContainerNumber"), New User(_read("UserId"), _read("fullName"), _read("UserName"), "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), _read("masterStamp"), _read("Direction"), _read("sealnumber"), New containertype(_read("containertypeid"), _read("containertypename"), If(_read("containertypecode") Is DBNull.Value, "", _read("containertypecode")), If(_read("containertype") Is DBNull.Value, "", _read("containertype"))), _read("cepsrotation"), New port(CInt(_read("transitportId")), _read("transitportname"), _read("transitportcode"), "", ""), New terminal(_read("dischargeterminalid"), _read("dischargeterminalname"), Nothing, _read("dischargeterminalcode")), Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
                            lst.Add(_ocean)
                        End While
                        _read.Close()
                        Return lst
                    End With
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
                ' Returns directly from the Catch; the Finally block still runs and closes the
                ' connection first.
                Return Nothing
            Finally
                ' `cmd.Connection` was set to the shared `_cn`, so this closes the connection for
                ' the whole object, and any later work on it must open it again.
                If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            End Try
        End Using
        Return Nothing
    End Function

    ''' <summary>
    ''' Matches words against the productdestshipsagentid column of a joined table rather than the
    ''' view, and has no direction filter.
    ''' </summary>
    Function searchbydestshipsagentid(sql As String) As ArrayList
        ' Unlike the two searches above, the command is not wrapped in Using.
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    Dim clause As String = ""
                    Dim orclause As String = ""

                    Dim sqlText As String = ""
                    Dim par As String() = {"productdestshipsagentid"}
                    Dim pn As Integer = 0
                    For Each tx As String In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))

                        sqlText &= clause
                        orclause = ""
                        .Parameters.AddWithValue("@p" & pn, "%" & tx & "%")
                        For Each s As String In par
                            sqlText &= orclause & s & " like @p" & pn
                            orclause = " or "
                        Next
                        pn += 1
                        clause = ") or ("
                    Next
                    ' The comma join with s.id = p.oceanmasterid acts as an inner join. An
                    ' oceanmaster row with no matching p row never appears, and a row that several
                    ' p rows match appears once per match.
                    sqlText = "select s.id AS id, s.OceanMasterId AS oceanmasterid, s.eta AS eta, s.noofunits AS noofunits, s.bookingnumber AS bookingnumber, s.sailingdate AS sailingdate, s.shippingline as shippingline from oceanmaster AS s, productdestshipsagentid AS p where s.id=p.oceanmasterid and ((" & sqlText & "))"
                    .CommandText = sqlText
                    .CommandType = CommandType.Text
                    Dim lst As New ArrayList
                    Dim _read As MySqlDataReader = .ExecuteReader
                    While _read.Read

                        ' Raw column values such as port, shipping line and agent ids are passed
                        ' straight to the constructor, where the searches above build port, agent
                        ' and vessel objects. The trailing defaults, ending in 7, are the same as
                        ' in the second search.
                        Dim _ocean As New OceanMaster(_read("OceanMasterId"), _read("eta"), _read("voyage"), _read("noofunits"), _read("billoflading"), _read("bookingnumber"), _read("sailingdate"), _read("portofdischargeid"), _read("shippingline"), _read("destshipsagentid"), _read("grossweight"), _read("volume"), _read("forwardingagentid"), _read("destinationagentid"), _read("freight"), _read("freightpayableatid"), _read("status"), _read("loadingterminal"), _read("vesselid"), _read("containernumber"), _read("userid"), _read("stamp"), _read("direction"), _read("sealnumber"), _read("containertype"), Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)

                        lst.Add(_ocean)
                    End While
                    _read.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
            ' Shows the message and continues to `Return Nothing` after Finally has closed the
            ' connection.
            MsgBox(ex.Message)
        Finally
            ' Closes the shared `_cn` on success, on failure, and when `connect()` returned False
            ' with a connection already assigned.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        ' Reached only when `connect()` returned False or an exception was caught, since a
        ' successful search returns its list from inside the With block.
        Return Nothing
    End Function

End Class
