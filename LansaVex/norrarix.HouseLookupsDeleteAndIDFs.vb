' Adds to the partial norrarix class a set of MySQL routines that look up, list and delete house
' records and their shipper links. Each routine works the same way: connect() must return True, a
' MySqlCommand is bound to the shared _cn connection, a stored procedure or a text query runs, and
' each reader row is mapped into a new norrarix or shippingagent. Constructor arguments with no
' matching column get fixed placeholder values. Errors are caught inside each routine, most of
' which show a message box, and the caller gets Nothing or 0. Every Finally closes whatever
' connection the command holds, so no routine leaves _cn open for the next one.
Imports MySql.Data.MySqlClient

Partial Public Class norrarix

    ''' <summary>
    ''' Looks up the customer for bill of lading BOL through selectclientbyBL and returns a norrarix
    ''' that holds only a client with that name. The loop body returns on its first pass, so only
    ''' the first row is used and any later rows are never read.
    ''' </summary>
    Function selectCustomerbyMBL(ByVal BOL As String) As norrarix
        Dim cmd As New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientbyBL"
                    ' The parameter name must match the name the stored procedure declares,
                    ' because AddWithValue binds by name, not by position.
                    .Parameters.AddWithValue("pbilloflading", BOL)
                    'execute the datareader,create the locationsgroup arraylist,create the group type
                    'and finally add the groups to the arraylist
                    Dim users As New ArrayList
                    ' hse is only assigned inside the loop, so with no rows the code falls through
                    ' to the final Return Nothing.
                    Dim hse As norrarix
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    'until all records are read,add the read content of each record to the group arraylist
                    While dr.Read
                        ' When customers is DBNull, the client name becomes "Consignee". A row
                        ' holding "ACME" gives a client named "ACME", and a NULL gives
                        ' "Consignee". IIf evaluates both arms, which causes no harm here because
                        ' reading dr.Item has no side effects.
                        hse = New norrarix(0, New client(0, IIf(dr.Item("customers") Is DBNull.Value, "Consignee", dr.Item("customers")), "", "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Nothing, 0D), "", Nothing, "", 0D, 0D, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                        'close the data reader
                        'return the users arraylist
                        dr.Close()
                        ' The reader is closed before the Return, and Finally still runs afterward
                        ' and closes the connection.
                        Return hse
                    End While
                End With
            End If
        Catch ex As Exception
            ' The message box tells the user about the error, and the Return Nothing below lets
            ' the caller tell a failure apart from a found customer.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "")
            Return Nothing
        Finally
            ' Finally runs on every exit path, including the Return inside the loop, so the
            ' connection is closed even when the first row ends the method early.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached when connect() returns False or the procedure returns no rows.
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists the houses returned by selectreceivingclients, one norrarix per row. Each holds its
    ''' id, client id and name, notify, house bill of lading and tracking status. If there are no
    ''' rows the result is an empty ArrayList, and Nothing means the call failed or connect()
    ''' returned False.
    ''' </summary>
    Function selectreceivingclients() As ArrayList
        Dim cmd As New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectreceivingclients"
                    'execute the datareader,create the locationsgroup arraylist,create the group type
                    'and finally add the groups to the arraylist
                    Dim users As New ArrayList
                    Dim hse As norrarix
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    'until all records are read,add the read content of each record to the group arraylist
                    While dr.Read
                        ' Columns are read with no DBNull checks, so these columns are expected to
                        ' be non-null. Any conversion failure goes to the Catch and the whole list
                        ' is lost, not just one row.
                        hse = New norrarix(dr.Item("norrarixid"), New client(dr.Item("clientid"), dr.Item("clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0D, False, "", "", Nothing, 0D), dr.Item("notify"), Nothing, dr.Item("HouseBillOfLading"), 0D, 0D, "", dr.Item("trackingstatus"), Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                        ' Each row is added, so duplicate houses returned by the procedure appear
                        ' twice in the list.
                        users.Add(hse)
                    End While
                    'close the data reader
                    dr.Close()
                    'return the users arraylist
                    Return users
                End With
            End If
        Catch ex As Exception
            ' The error text is shown and Nothing is returned, so a caller looping over the result
            ' must check for Nothing first.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "")
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the shipping agents linked to house hsid, joining shippingagents to houseshippers on
    ''' agentid. hsid is an Integer, so the concatenation writes it as a plain number. For example,
    ''' hsid 42 ends the query with "houseid = 42".
    ''' </summary>
    Function selecthouseshipper(ByVal hsid As Integer) As ArrayList
        Dim cmd As New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' The query selects six columns, and all of them are read by name below.
                    .CommandText = "select shippingagentid,shippingagentname,shippingagentaddress,shippingagentcity,shippingagentcountry,shippingagentphone from shippingagents sa,houseshippers hs where hs.agentid = sa.shippingagentid and houseid = " & hsid
                    'execute the datareader,create the locationsgroup arraylist,create the group type
                    'and finally add the groups to the arraylist
                    Dim users As New ArrayList
                    Dim hse As shippingagent
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    'until all records are read,add the read content of each record to the group arraylist
                    While dr.Read
                        ' The empty strings fill constructor positions that this query has no
                        ' column for. Country is passed last, after two blanks, and city and phone
                        ' are separated by one blank.
                        hse = New shippingagent(dr.Item("shippingagentid"), dr.Item("shippingagentname"), dr.Item("shippingagentaddress"), dr.Item("shippingagentcity"), "", dr.Item("shippingagentphone"), "", "", dr.Item("shippingagentcountry"))
                        ' The result is an empty list when the house has no shipper links.
                        ' deletenorrarixshipper removes these same links.
                        users.Add(hse)
                    End While
                    'close the data reader
                    dr.Close()
                    'return the users arraylist
                    Return users
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "")
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Finds the house bill of lading for container number contNo. It returns a norrarix whose
    ''' OceanMaster carries only the container number and whose house bill of lading comes from the
    ''' row.
    ''' </summary>
    Function SelectBilofLadingfromContainerNumber(ByVal contNo As String) As norrarix
        Dim cmd As New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectBilofLadingfromContainerNumber"
                    ' The container number is upper-cased before it is sent, so "abcu123" and
                    ' "ABCU123" search the same way. If contNo is Nothing, ToUpper throws, the
                    ' Catch runs and the method returns Nothing.
                    .Parameters.AddWithValue("pcontainernumber", contNo.ToUpper)
                    Dim arrholder As New ArrayList
                    'execute the datareader,create the locationsgroup arraylist,create the group type
                    'and finally add the groups to the arraylist
                    Dim hsebl As New norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                    ' hsebl starts as a blank house, so a query with no rows returns this blank
                    ' object, not Nothing. Callers see an empty house bill of lading in that case.
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    'until all records are read,add the read content of each record to the group arraylist
                    While dr.Read
                        ' Each row replaces hsebl, so when several rows match, the last row read
                        ' is the one returned.
                        hsebl = New norrarix(0, Nothing, "", New OceanMaster(0, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, dr.Item("containernumber"), Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), dr.Item("housebilloflading"), 0D, 0D, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                    End While
                    'return the users arraylist
                    Return hsebl
                End With
            End If
        Catch ex As Exception
            ' The error text is shown under the caption "Select HouseHSEBL", and the method
            ' returns Nothing.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Select HouseHSEBL")
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Loads one house in full by its house bill of lading. The result includes the client, ocean
    ''' master with shipping line, vessel, container type and discharge terminal, weight, volume,
    ''' notes, tracking status and the user.
    ''' </summary>
    Function selectHouseByHseLading(ByVal hseBLNumber As String) As norrarix
        Dim cmd As New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' The procedure called is selectHouseByHseLading1. Its result columns must
                    ' include every name read below, or dr.Item throws and the method returns
                    ' Nothing.
                    .CommandText = "selectHouseByHseLading1"
                    .Parameters.AddWithValue("phseBL", hseBLNumber)
                    Dim arrholder As New ArrayList
                    'execute the datareader,create the locationsgroup arraylist,create the group type
                    'and finally add the groups to the arraylist
                    Dim hsebl As New norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                    ' As with the container lookup, hsebl keeps its blank default when no row
                    ' matches, so a missing bill of lading returns an empty house instead of
                    ' Nothing.
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    'until all records are read,add the read content of each record to the group arraylist
                    While dr.Read
                        ' Only weight and volume are guarded against NULL. A NULL weight becomes
                        ' 0, and a weight of 1250.5 is passed as is. Every other column, such as
                        ' eta, notes or userid, must be non-null or the Catch returns Nothing.
                        ' When several rows match, the last one wins.
                        hsebl = New norrarix(dr.Item("norrarixid"), New client(dr.Item("clientid"), dr.Item("clientname"), "", "", "", "", "", "", "", dr.Item("clientnumber"), 0, 1, "", Nothing, "", 0D, False, "", "", Nothing, 0D), dr.Item("notify"), New OceanMaster(dr.Item("oceanmasterid"), dr.Item("eta"), dr.Item("Voyage"), dr.Item("NoOfUnits"), "", "", Nothing, Nothing, Nothing, New shippingline(0, dr.Item("shippinglinename"), "", "", "", "", "", "", "", "", Nothing, 12, 0D), Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, New vessel(0, dr.Item("Vesselname"), Nothing, "", "", "", "", ""), dr.Item("containernumber"), Nothing, Nothing, dr.Item("Direction"), "", New containertype(0, dr.Item("containertypename"), "", ""), "", Nothing, New terminal(0, dr.Item("dischargeterminalname"), Nothing, ""), Nothing, "", dr.Item("JobType"), "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), dr.Item("HouseBillOfLading"), IIf(dr.Item("weight") Is DBNull.Value, 0, dr.Item("weight")), IIf(dr.Item("volume") Is DBNull.Value, 0, dr.Item("volume")), dr.Item("notes"), dr.Item("trackingstatus"), New User(dr.Item("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, dr.Item("JobDescription"), Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                    End While
                    'return the users arraylist
                    Return hsebl
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Select HouseHSEBL")
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns every house that selectHouseByHseLadingCombo yields for hseBLNumber, as a list. Each
    ''' item holds the client, notify, house bill of lading, notes, tracking status and user, with a
    ''' blank OceanMaster and zero weight and volume.
    ''' </summary>
    Function selectHouseByHseLadingCombo(ByVal hseBLNumber As String) As ArrayList
        Dim cmd As New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectHouseByHseLadingCombo"
                    .Parameters.AddWithValue("phseBL", hseBLNumber)
                    Dim arrholder As New ArrayList
                    'execute the datareader,create the locationsgroup arraylist,create the group type
                    'and finally add the groups to the arraylist
                    Dim hsebl As New norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    'until all records are read,add the read content of each record to the group arraylist
                    While dr.Read
                        hsebl = New norrarix(dr.Item("norrarixid"), New client(dr.Item("clientid"), dr.Item("clientname"), "", "", "", "", "", "", "", dr.Item("clientnumber"), 0, 1, "", Nothing, "", 0D, False, "", "", Nothing, 0D), dr.Item("notify"), New OceanMaster(0, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), dr.Item("HouseBillOfLading"), 0D, 0D, dr.Item("notes"), dr.Item("trackingstatus"), New User(dr.Item("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                        ' Because a new norrarix is created on each pass before the Add, each list
                        ' entry is a separate object and not the same reference repeated.
                        arrholder.Add(hsebl)
                    End While
                    'close the data reader
                    dr.Close()
                    'return the users arraylist
                    Return arrholder
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Select HouseHSEBL")
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Deletes the house named by this instance's norrarixid, so that field must be set first. It
    ''' returns 1 whenever the procedure runs without error, even if no row was removed, and 0 on
    ''' failure or when connect() returns False.
    ''' </summary>
    Function deletenorrarix() As Integer
        ' The command is created before the Try, so Finally can close and dispose it even when
        ' connect() or the delete fails.
        Dim cmd As New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletenorrarix"
                    ' The key comes from the instance field norrarixid, not from an argument. A
                    ' house loaded through selectHouseByHseLading carries the id this delete
                    ' needs.
                    .Parameters.AddWithValue("pnorrarixid", norrarixid)
                    ' The affected row count from ExecuteNonQuery is not read, which is why the
                    ' result cannot tell whether a row was actually removed.
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Removes every houseshippers link for house hseid, leaving the shippingagents rows themselves
    ''' in place. It returns 1 whenever the statement runs, even if nothing matched, and 0 on error
    ''' or when connect() returns False.
    ''' </summary>
    Function deletenorrarixshipper(ByVal hseid As Integer) As Integer
        Dim cmd As New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' hseid is an Integer, so the statement reads, for example, "delete from
                    ' houseshippers where houseid = 42". Passing 0 only deletes links stored with
                    ' house id 0.
                    .CommandText = "delete from houseshippers where houseid = " & hseid
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Lists the houses returned by selectNewHouseToWorkOn. Each carries its id, client name, house
    ''' bill of lading and stamp, plus an OceanMaster with id, eta, master bill of lading and
    ''' container number.
    ''' </summary>
    Function selectNewHouseToWorkOn() As ArrayList
        Dim cmd As New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectNewHouseToWorkOn"
                    'execute the datareader,create the locationsgroup arraylist,create the group type
                    'and finally add the groups to the arraylist
                    Dim users As New ArrayList
                    Dim hse As norrarix
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    'until all records are read,add the read content of each record to the group arraylist
                    While dr.Read
                        ' Unlike the other list routines, this one reads eta and stamp, and both
                        ' go straight into the objects without DBNull checks.
                        hse = New norrarix(dr.Item("norrarixid"), New client(0, dr.Item("clientname"), "", "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Nothing, 0D), "", New OceanMaster(dr.Item("oceanmasterid"), dr.Item("eta"), "", 0, dr.Item("billoflading"), "", Nothing, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, dr.Item("containernumber"), Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), dr.Item("housebilloflading"), 0D, 0D, "", "", Nothing, dr.Item("stamp"), False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                        users.Add(hse)
                    End While
                    'close the data reader
                    dr.Close()
                    'return the users arraylist
                    Return users
                End With
            End If
        Catch ex As Exception
            ' No message box is shown here, so a failure reaches the caller only as a Nothing
            ' result.
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists the houses returned by selectidfsforsubmit. Each attaches a trackingidf built from
    ''' idfnumber and idfdate and leaves its submitted-date slot as Nothing.
    ''' </summary>
    Function selectIDFsForSubmit() As ArrayList
        Dim cmd As New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectidfsforsubmit"
                    'execute the datareader,create the locationsgroup arraylist,create the group type
                    'and finally add the groups to the arraylist
                    Dim users As New ArrayList
                    Dim hse As norrarix
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    'until all records are read,add the read content of each record to the group arraylist
                    While dr.Read
                        ' The OceanMaster here gets id, master bill of lading and container number
                        ' but no eta, and the trackingidf goes in the position that the other
                        ' routines leave as Nothing.
                        hse = New norrarix(dr.Item("norrarixid"), New client(0, dr.Item("clientname"), "", "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Nothing, 0D), "", New OceanMaster(dr.Item("oceanmasterid"), Nothing, "", 0, dr.Item("billoflading"), "", Nothing, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, dr.Item("containernumber"), Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), dr.Item("housebilloflading"), 0D, 0D, "", "", Nothing, Nothing, False, False, "", New trackingidf(dr.Item("idfnumber"), "", Nothing, dr.Item("idfdate"), Nothing, "", False, Nothing, True, Nothing, Nothing, Nothing), Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                        users.Add(hse)
                    End While
                    'close the data reader
                    dr.Close()
                    'return the users arraylist
                    Return users
                End With
            End If
        Catch ex As Exception
            ' Errors are swallowed without a message. An empty list means no IDFs were found, and
            ' Nothing means the call failed or connect() returned False.
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' This is built the same way as selectIDFsForSubmit but calls selectidfsubmitted and also
    ''' fills the trackingidf submitted date from idfdatesubmitted. The two lists therefore differ
    ''' by their procedure and by that one date.
    ''' </summary>
    Function selectIDFsSubmitted() As ArrayList
        Dim cmd As New MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectidfsubmitted"
                    'execute the datareader,create the locationsgroup arraylist,create the group type
                    'and finally add the groups to the arraylist
                    Dim users As New ArrayList
                    Dim hse As norrarix
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    'until all records are read,add the read content of each record to the group arraylist
                    While dr.Read
                        ' idfdatesubmitted is passed without a DBNull check, so the procedure's
                        ' rows are expected to carry a submitted date. A NULL that fails to
                        ' convert makes the whole call return Nothing.
                        hse = New norrarix(dr.Item("norrarixid"), New client(0, dr.Item("clientname"), "", "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Nothing, 0D), "", New OceanMaster(dr.Item("oceanmasterid"), Nothing, "", 0, dr.Item("billoflading"), "", Nothing, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, dr.Item("containernumber"), Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), dr.Item("housebilloflading"), 0D, 0D, "", "", Nothing, Nothing, False, False, "", New trackingidf(dr.Item("idfnumber"), "", Nothing, dr.Item("idfdate"), dr.Item("idfdatesubmitted"), "", False, Nothing, True, Nothing, Nothing, Nothing), Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                        users.Add(hse)
                    End While
                    'close the data reader
                    dr.Close()
                    'return the users arraylist
                    Return users
                End With
            End If
        Catch ex As Exception
            ' As in the other IDF list, no message is shown and the caller gets Nothing on any
            ' error.
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return Nothing
    End Function
End Class
