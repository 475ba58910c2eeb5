' Adds MySQL read operations to the partial class norrarix, each turning result rows into new
' norrarix objects together with their client, OceanMaster, containertype and User parts. The four
' search functions share one pattern: the search text is split on spaces, each term becomes its
' own parameter @critN, and that parameter is OR-ed across a fixed list of columns inside an SQL
' string assembled by hand. The two select functions instead call stored procedures, taking their
' key from this instance's oceanmaster or consignee, so those fields must be set before the call.
' Each function opens the shared connection _cn through connect(), closes it in Finally, and
' returns Nothing when connect() fails or an exception is caught.
Imports MySql.Data.MySqlClient

Partial Public Class norrarix

    ''' <summary>
    ''' Lists rows of vwclientshipment for one ocean master whose HouseBillOfLading or clientname
    ''' contains any of the space-separated terms in sql, newest stamp first. Returns Nothing after
    ''' showing a message box if the query fails.
    ''' </summary>
    Function searchnorrarix(ByVal sql As String, ByVal omID As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    ' parts joins term groups with ") or (", and fparts joins columns inside one
                    ' group with " or ". Both start empty, so the first group and the first column
                    ' get no leading joiner.
                    Dim parts As String = ""
                    Dim fparts As String = ""
                    Dim strs As String = ""
                    Dim flds() As String = {"HouseBillOfLading", "clientname"}
                    ' Consecutive or trailing spaces are dropped. Only a blank search leaves an
                    ' empty term, which becomes "%%" and matches every row whose field is not
                    ' NULL, so it lists the whole master.
                    Dim crit() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim pidx As Integer = 0

                    For Each crt In crit
                        strs = strs + parts
                        fparts = ""
                        ' Every term gets its own numbered parameter, wrapped in % so it matches
                        ' anywhere in the column. The numbering keeps names unique when several
                        ' terms are present.
                        .Parameters.AddWithValue("@crit" & pidx, "%" + crt + "%")
                        For Each fld In flds
                            strs = strs + fparts
                            strs = strs + fld + " like @crit" & pidx
                            fparts = " or "
                        Next
                        pidx += 1
                        parts = ") or ("
                    Next
                    ' For sql = "abc 12", strs is "HouseBillOfLading like @crit0 or clientname
                    ' like @crit0) or (HouseBillOfLading like @crit1 or clientname like @crit1",
                    ' and the outer "((" and "))" close the groups. A row matching either term is
                    ' returned, so terms widen the result rather than narrow it. At most the 1000
                    ' newest rows come back.
                    strs = "select * from vwclientshipment oh where oh.oceanmasterid = " & omID & " and  ((" + strs + ")) order by stamp desc limit 1000"
                    .CommandText = strs
                    .CommandType = CommandType.Text

                    Dim items As New ArrayList
                    ' The reader is read to the end and closed before the Finally block closes the
                    ' connection.
                    Dim drx As MySqlDataReader = .ExecuteReader()

                    While drx.Read
                        ' Only the columns read here carry real data; every other constructor
                        ' argument is a fixed default. NULL weight and volume become 0.0, and a
                        ' NULL JobDescription becomes "". The consignee client comes from
                        ' consignee and clientname, while the last argument builds a second client
                        ' from the ConsignedTo columns.
                        Dim oh As New norrarix(drx("norrarixid"), New client(drx("consignee"), drx("clientname"), "", "", "", "", "", "", "", "", 0.0, 1, "", Nothing, "", 0.0, False, "", "", Nothing, 0.0), drx("notify"), New OceanMaster(drx("oceanmasterid"), Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, drx("GrossWeight"), 0.0, Nothing, Nothing, "Expected", Nothing, Nothing, drx("containernumber"), Nothing, Nothing, "", "", New containertype(drx("containertypeid"), "", "", ""), "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), drx("HouseBillOfLading"), IIf(drx("weight") Is DBNull.Value, 0.0, drx("weight")), IIf(drx("volume") Is DBNull.Value, 0.0, drx("volume")), drx("notes"), drx("trackingstatus"), New User(drx("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Nothing, drx("agentconsignee"), drx("agentnotify"), "", Nothing, Nothing, Nothing, Nothing, Nothing, drx("ShowInManifest"), Nothing, IIf(drx("JobDescription") Is DBNull.Value, "", drx("JobDescription")), Nothing, 1, 0, 0, 0, 0, "", "", "", False, #1/1/0001#, #1/1/0001#, Nothing, "PREPAID", Nothing, Nothing, #1/1/0001#, "", "", "", Nothing, "", "", "", "", "", New client(drx("ConsignedToId"), drx("ConsigneeName"), "", "", "", "", "", "", "", drx("ConsigneeNumber"), 0.0, 1, "", Nothing, "", 0.0, False, "", "", Nothing, 0.0))
                        items.Add(oh)
                    End While
                    drx.Close()

                    ' Returning inside Try still runs the Finally block, so the connection is
                    ' closed after the list is built.
                    Return items


                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation, "Search House")
        Finally
            ' Runs on success, on failure and when connect() returns False. cmd.Connection is
            ' Nothing only if connect() failed before it was assigned.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returned False or an exception was caught.
        Return Nothing
    End Function
    ''' <summary>
    ''' Searches norrarixs joined to oceanmasters and clients, checking five columns per term with
    ''' the same OR grouping as above. Unlike the overload taking omID, it has no master filter,
    ''' ordering or row limit. Because its Catch block is empty, a failure returns Nothing without
    ''' any message.
    ''' </summary>
    Function searchnorrarix(ByVal sql As String) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    Dim parts As String = ""
                    Dim fparts As String = ""
                    Dim strs As String = ""
                    Dim flds() As String = {"Consignee", "TrackingStatus", "HouseBillOfLading", "billoflading", "containernumber"}
                    Dim crit() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim pidx As Integer = 0

                    For Each crt In crit
                        strs = strs + parts
                        fparts = ""
                        .Parameters.AddWithValue("@crit" & pidx, "%" + crt + "%")
                        For Each fld In flds
                            strs = strs + fparts
                            strs = strs + fld + " like @crit" & pidx
                            fparts = " or "
                        Next
                        pidx += 1
                        parts = ") or ("
                    Next
                    ' The comma joins keep only houses whose ocean master and consignee client
                    ' rows both exist.
                    strs = "select * from norrarixs oh, oceanmasters om,clients cl where oh.oceanmasterid = om.oceanmasterid and oh.consignee = cl.clientid and ((" + strs + "))"
                    .CommandText = strs
                    .CommandType = CommandType.Text

                    Dim items As New ArrayList
                    Dim drx As MySqlDataReader = .ExecuteReader()

                    While drx.Read
                        ' weight, volume and containerstatus map NULL to 0.0 or "". ShowInManifest
                        ' is always passed as True here instead of being read.
                        Dim oh As New norrarix(drx("norrarixid"), New client(drx("clientid"), drx("clientname"), "", "", "", "", "", "", "", "", 0.0, 1, "", Nothing, "", 0.0, False, "", "", Nothing, 0.0), drx("notify"), New OceanMaster(drx("oceanmasterid"), Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0.0, 0.0, Nothing, Nothing, "Expected", Nothing, Nothing, drx("containernumber"), Nothing, Nothing, "", "", New containertype(drx("containertypeid"), "", "", ""), "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), drx("HouseBillOfLading"), IIf(drx("weight") Is DBNull.Value, 0.0, drx("weight")), IIf(drx("volume") Is DBNull.Value, 0.0, drx("volume")), drx("notes"), drx("trackingstatus"), New User(drx("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Nothing, drx("agentconsignee"), drx("agentnotify"), IIf(drx("containerstatus") Is DBNull.Value, "", drx("containerstatus")), Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, #1/1/0001#, #1/1/0001#, Nothing, "PREPAID", Nothing, Nothing, #1/1/0001#, "", "", "", Nothing, "", "", "", "", "", Nothing)
                        items.Add(oh)
                    End While
                    drx.Close()

                    Return items


                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Searches on HouseBillOfLading or NorrarixID and reads only seven columns. It fills the ids,
    ''' names, both bills of lading and the container number, and everything else gets defaults such
    ''' as weight 0.0.
    ''' </summary>
    Function searchnorrarixBoL(ByVal sql As String) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    Dim parts As String = ""
                    Dim fparts As String = ""
                    Dim strs As String = ""
                    ' NorrarixID is matched with LIKE, so the term "5" also matches IDs such as
                    ' 15 or 50.
                    Dim flds() As String = {"HouseBillOfLading", "NorrarixID"}
                    Dim crit() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim pidx As Integer = 0

                    For Each crt In crit
                        strs = strs + parts
                        fparts = ""
                        .Parameters.AddWithValue("@crit" & pidx, "%" + crt + "%")
                        For Each fld In flds
                            strs = strs + fparts
                            strs = strs + fld + " like @crit" & pidx
                            fparts = " or "
                        Next
                        pidx += 1
                        parts = ") or ("
                    Next
                    ' The explicit column list must include every name read in the loop below.
                    ' Adding a drx(...) call for another column needs that column added here as
                    ' well.
                    strs = "select norrarixid,housebilloflading,billoflading,clientid,clientname,om.oceanmasterid,containernumber from norrarixs oh,clients cl,oceanmasters om where oh.consignee = cl.clientid and oh.oceanmasterid = om.oceanmasterid  and ((" + strs + "))"
                    .CommandText = strs
                    .CommandType = CommandType.Text

                    Dim items As New ArrayList
                    Dim drx As MySqlDataReader = .ExecuteReader()

                    While drx.Read
                        Dim oh As New norrarix(drx("norrarixid"), New client(drx("clientid"), drx("clientname"), "", "", "", "", "", "", "", "", 0.0, 1, "", Nothing, "", 0.0, False, "", "", Nothing, 0.0), "", New OceanMaster(drx("oceanmasterid"), Nothing, "", Nothing, drx("billoflading"), "", Nothing, Nothing, Nothing, Nothing, Nothing, 0.0, 0.0, Nothing, Nothing, "Expected", Nothing, Nothing, drx("containernumber"), Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), drx("HouseBillOfLading"), 0.0, 0.0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, #1/1/0001#, #1/1/0001#, Nothing, "PREPAID", Nothing, Nothing, #1/1/0001#, "", "", "", Nothing, "", "", "", "", "", Nothing)
                        items.Add(oh)
                    End While
                    drx.Close()

                    Return items


                End With
            End If
        Catch ex As Exception
            ' Shows the error, then falls through to Return Nothing after Finally closes the
            ' connection.
            MsgBox(ex.Message, vbInformation, "Search House")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Matches the ID exactly, without wildcards, so a house whose ID merely contains the given
    ''' digits does not match.
    ''' </summary>
    Function searchnorrarixByID(ByVal sql As String) As norrarix
        ' Builds the same OR-grouped query as the other searches but over NorrarixID alone.
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    Dim parts As String = ""
                    Dim fparts As String = ""
                    Dim strs As String = ""
                    Dim flds() As String = {"NorrarixID"}
                    Dim crit() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim pidx As Integer = 0

                    For Each crt In crit
                        strs = strs + parts
                        fparts = ""
                        ' With no % added, LIKE behaves as an equality test unless the term itself
                        ' contains % or _.
                        .Parameters.AddWithValue("@crit" & pidx, crt)
                        For Each fld In flds
                            strs = strs + fparts
                            strs = strs + fld + " like @crit" & pidx
                            fparts = " or "
                        Next
                        pidx += 1
                        parts = ") or ("
                    Next
                    ' The query is the same as in searchnorrarixBoL, so the resulting object has
                    ' the same limited set of filled fields.
                    strs = "select norrarixid,housebilloflading,billoflading,clientid,clientname,om.oceanmasterid,containernumber from norrarixs oh,clients cl,oceanmasters om where oh.consignee = cl.clientid and oh.oceanmasterid = om.oceanmasterid  and ((" + strs + "))"
                    .CommandText = strs
                    .CommandType = CommandType.Text

                    ' This default object, with id 0, is what gets returned when no row matches. A
                    ' caller must therefore check for id 0 rather than Nothing to detect "not
                    ' found".
                    Dim item As New norrarix(0, Nothing, "", Nothing, "", 0.0, 0.0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, #1/1/0001#, #1/1/0001#, Nothing, "PREPAID", Nothing, Nothing, #1/1/0001#, "", "", "", Nothing, "", "", "", "", "", Nothing)
                    Dim drx As MySqlDataReader = .ExecuteReader()

                    While drx.Read

                        ' Each row overwrites item, so when several terms match several houses,
                        ' only the last row read is returned.
                        item = New norrarix(drx("norrarixid"), New client(drx("clientid"), drx("clientname"), "", "", "", "", "", "", "", "", 0.0, 1, "", Nothing, "", 0.0, False, "", "", Nothing, 0.0), "", New OceanMaster(drx("oceanmasterid"), Nothing, "", Nothing, drx("billoflading"), "", Nothing, Nothing, Nothing, Nothing, Nothing, 0.0, 0.0, Nothing, Nothing, "Expected", Nothing, Nothing, drx("containernumber"), Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), drx("HouseBillOfLading"), 0.0, 0.0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, #1/1/0001#, #1/1/0001#, Nothing, "PREPAID", Nothing, Nothing, #1/1/0001#, "", "", "", Nothing, "", "", "", "", "", Nothing)

                    End While
                    drx.Close()

                    ' Returns the default object or the last match. Nothing comes back only
                    ' through the Return after End Try, when connect() fails or an error is caught
                    ' silently.
                    Return item


                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists every house of this instance's oceanmaster through the stored procedure
    ''' selectnorrarixs. This is the only reader here that fills client address and number,
    ''' container type name and code, freight terms and the reference and job numbers.
    ''' </summary>
    Function selectnorrarixs() As ArrayList
        Dim cmd As New MySqlCommand

        Try
            If connect() Then

                With cmd
                    .Connection = _cn
                    ' Reads oceanmaster.oceanmasterid from the current instance. If oceanmaster is
                    ' Nothing, the resulting exception is caught, shown in a message box, and the
                    ' function returns Nothing.
                    .Parameters.AddWithValue("poceanmasterid", oceanmaster.oceanmasterid)
                    .CommandText = "selectnorrarixs"
                    .CommandType = CommandType.StoredProcedure

                    Dim items As New ArrayList
                    Dim drx As MySqlDataReader = .ExecuteReader()
                    While drx.Read
                        ' The column names must match what the procedure returns, because a
                        ' missing column throws and the whole list is lost. A NULL containerstatus
                        ' becomes a single space here but "" in searchnorrarix. NULL
                        ' trackingstatus, containertypecode, weight, volume and JobDescription all
                        ' get defaults.
                        Dim oc As New norrarix(drx("norrarixid"), New client(drx("clientid"), drx("clientname"), drx("clientaddress"), "", "", "", "", "", "", drx("clientnumber"), 0.0, 1, "", Nothing, "", 0.0, False, "", "", Nothing, 0.0), drx("notify"), New OceanMaster(drx("oceanmasterid"), Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, drx("GrossWeight"), 0.0, Nothing, Nothing, "Expected", Nothing, Nothing, drx("ContainerNumber"), Nothing, Nothing, "", "", New containertype(drx("containertypeid"), drx("containertypename"), IIf(drx("containertypecode") Is DBNull.Value, "", drx("containertypecode")), ""), "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), drx("HouseBillOfLading"), IIf(drx("weight") Is DBNull.Value, 0.0, drx("weight")), IIf(drx("volume") Is DBNull.Value, 0.0, drx("volume")), drx("notes"), IIf(drx("trackingstatus") Is DBNull.Value, "", drx("trackingstatus")), New User(drx("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Nothing, drx("agentconsignee"), drx("agentnotify"), IIf(drx("containerstatus") Is DBNull.Value, " ", drx("containerstatus")), Nothing, Nothing, Nothing, Nothing, Nothing, drx("ShowInManifest"), Nothing, IIf(drx("JobDescription") Is DBNull.Value, "", drx("JobDescription")), Nothing, 1, 0, 0, 0, 0, "", "", "", False, #1/1/0001#, #1/1/0001#, Nothing, drx("FreightTerms"), Nothing, Nothing, Nothing, "", "", "", Nothing, "", drx("ReferenceNumber"), drx("Incotem"), drx("BLJobNumber"), "", New client(drx("ConsignedToId"), drx("ConsigneeName"), "", "", "", "", "", "", "", drx("ConsigneeNumber"), 0.0, 1, "", Nothing, "", 0.0, False, "", "", Nothing, 0.0))
                        items.Add(oc)
                    End While
                    drx.Close()

                    Return items


                End With
            End If
        Catch ex As Exception
            ' On any failure the user sees the message and the function returns Nothing, never a
            ' partial list.
            MsgBox(ex.Message, vbInformation, "Select House")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists house entries for this instance's consignee between dtFrom and dtTo through the stored
    ''' procedure SelectBLEntriesByEntryDate. Whether the range bounds are inclusive is decided
    ''' inside the procedure.
    ''' </summary>
    Function selectnorrarixsByEntryDate(dtFrom As Date, dtTo As Date) As ArrayList
        Dim cmd As New MySqlCommand

        Try
            If connect() Then

                With cmd
                    .Connection = _cn
                    .CommandText = "SelectBLEntriesByEntryDate"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtFrom)
                    .Parameters.AddWithValue("pdateto", dtTo)
                    ' consignee must be set on this instance before the call. Its clientid is the
                    ' only client filter passed to the procedure.
                    .Parameters.AddWithValue("pClientID", consignee.clientid)

                    Dim items As New ArrayList
                    Dim drx As MySqlDataReader = .ExecuteReader()
                    While drx.Read
                        ' Unlike the other readers, this fills the master's loading port,
                        ' discharge terminal, department, stamp, direction, job type and container
                        ' mix and counts. port and terminal are built with id 0 and a name only.
                        ' The house's Critical flag is read, while weight and volume stay 0.0 and
                        ' no NULL checks are made, so a NULL in any read column throws.
                        Dim oc As New norrarix(drx("norrarixid"), New client(drx("clientid"), drx("clientname"), drx("clientaddress"), "", "", "", "", "", "", "", 0.0, 1, "", Nothing, "", 0.0, False, "", "", Nothing, 0.0), "", New OceanMaster(drx("oceanmasterid"), Nothing, "", Nothing, drx("BillOfLading"), "", Nothing, New port(0, drx("loadingport"), "", "", ""), Nothing, Nothing, Nothing, 0.0, 0.0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, drx("Stamp"), drx("Direction"), "", Nothing, "", Nothing, New terminal(0, drx("dischargeterminalname"), Nothing, ""), Nothing, "", drx("JobType"), "", Nothing, "", drx("ContainerMix"), drx("T20FT"), drx("F40FT"), 0, False, 0, 0, False, 0, 0, New dept(drx("DeptID"), drx("Deptname"), Nothing), False, Nothing, "", 7), drx("HouseBillOfLading"), 0.0, 0.0, "", drx("trackingstatus"), Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", drx("Critical"), #1/1/0001#, #1/1/0001#, Nothing, "PREPAID", Nothing, Nothing, #1/1/0001#, "", "", "", Nothing, "", "", "", "", "", Nothing)
                        items.Add(oc)
                    End While
                    drx.Close()

                    Return items


                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation, "Select House")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            ' The command is disposed here as well as having its connection closed, as in
            ' selectnorrarixs and the first searchnorrarix.
            cmd.Dispose()
        End Try
        ' Returned only when connect() fails or after the error message has been shown.
        Return Nothing
    End Function
End Class
