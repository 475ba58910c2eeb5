' These members of the partial norrarix class read and write norrarix records in MySQL, mostly
' through stored procedures, with one hand-built text query for searching. Each method makes its
' own MySqlCommand, calls connect() and binds the command to the shared connection _cn, runs one
' command, and closes that connection in Finally, so the connection does not stay open between
' calls. The reading methods build lightweight norrarix objects from a few columns and fill the
' rest with placeholders. The writing methods send fields of the current instance keyed by
' norrarixid and report the outcome as a Boolean.
Imports MySql.Data.MySqlClient

Partial Public Class norrarix

    ''' <summary>
    ''' Returns one norrarix per row of SelectBLEntriesPendingDept. The list is empty when no rows
    ''' come back. Nothing is returned after an error, which is first shown in a message box.
    ''' </summary>
    Function SelectBLEntriesPending() As ArrayList
        ' The command is created before Try so that Finally can still reach it when connect() or
        ' the query throws.
        Dim cmd As New MySqlCommand
        Try
            ' When connect() returns False, nothing runs and control drops to the final Return
            ' Nothing, so callers cannot tell a failed connection from a caught error.
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectBLEntriesPendingDept"
                    Dim bls As New ArrayList
                    ' The reader uses the shared connection, so it is closed before returning.
                    ' Return inside Try still runs Finally, which then closes the connection.
                    Dim dr As MySqlDataReader = .ExecuteReader
                    While dr.Read
                        ' Only the columns named here come from the row. The OceanMaster carries
                        ' the bill of lading, loading port, stamp, direction, discharge terminal,
                        ' job type, container mix, the 20 ft and 40 ft counts and a dept built
                        ' from DeptID and Deptname. Critical and trackingstatus are also read.
                        ' Every other argument is a fixed default such as "", 0D, Date.MinValue or
                        ' "PREPAID".
                        Dim bl As New norrarix(dr("norrarixid"), New client(dr("clientid"), dr("clientname"), dr("clientaddress"), "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Date.MinValue, 0D), "", New OceanMaster(dr("oceanmasterid"), Date.MinValue, "", 0, dr("BillOfLading"), "", Date.MinValue, New port(0, dr("loadingport"), "", "", ""), Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, dr("Stamp"), dr("Direction"), "", Nothing, "", Nothing, New terminal(0, dr("dischargeterminalname"), Nothing, ""), Date.MinValue, "", dr("JobType"), "", Nothing, "", dr("ContainerMix"), dr("T20FT"), dr("F40FT"), 0, False, 0, 0, False, 0, 0, New dept(dr("DeptID"), dr("Deptname"), Nothing), False, Nothing, "", 7), dr("HouseBillOfLading"), 0D, 0D, "", dr("trackingstatus"), Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", dr("Critical"), Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
                        bls.Add(bl)

                    End While
                    dr.Close()
                    Return bls
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, Title:="Select House")
        Finally
            ' cmd.Connection is still Nothing if the exception came before _cn was assigned. The
            ' check avoids a second exception inside Finally.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the norrarixs that selectEmployeenorrarix yields for the given employee id. It
    ''' returns Nothing after an error, which is shown in a message box.
    ''' </summary>
    Function selectEmployeenorrarixs(empID As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    ' The name pEmployeeid has to match the stored procedure's parameter name.
                    .Parameters.AddWithValue("pEmployeeid", empID)
                    .CommandText = "selectEmployeenorrarix"
                    .CommandType = CommandType.StoredProcedure
                    Dim bls As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    While dr.Read
                        ' Columns that can be NULL are guarded with IIf. weight and volume become
                        ' 0, trackingstatus and JobDescription become "", and containerstatus
                        ' becomes a single space rather than "". Other columns such as notes,
                        ' agentconsignee and ShowInManifest are passed exactly as the reader
                        ' returns them.
                        Dim bl As New norrarix(dr("norrarixid"), New client(dr("clientid"), dr("clientname"), dr("clientaddress"), "", "", "", "", "", "", dr("clientnumber"), 0D, 1, "", Nothing, "", 0D, False, "", "", Date.MinValue, 0D), dr("notify"), New OceanMaster(dr("oceanmasterid"), Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, dr("GrossWeight"), 0D, Nothing, Nothing, "Expected", Nothing, Nothing, dr("ContainerNumber"), Nothing, Date.MinValue, "", "", New containertype(dr("containertypeid"), dr("containertypename"), IIf(dr("containertypecode") Is DBNull.Value, "", dr("containertypecode")), ""), "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), dr("HouseBillOfLading"), IIf(dr("weight") Is DBNull.Value, 0, dr("weight")), IIf(dr("volume") Is DBNull.Value, 0, dr("volume")), dr("notes"), IIf(dr("trackingstatus") Is DBNull.Value, "", dr("trackingstatus")), New User(dr("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Date.MinValue, dr("agentconsignee"), dr("agentnotify"), IIf(dr("containerstatus") Is DBNull.Value, " ", dr("containerstatus")), Nothing, Nothing, Nothing, Nothing, Nothing, dr("ShowInManifest"), Nothing, IIf(dr("JobDescription") Is DBNull.Value, "", dr("JobDescription")), Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
                        bls.Add(bl)

                    End While
                    dr.Close()
                    Return bls
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, Title:="Select House")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns a flat list that alternates agent name and phone, two entries per row. For example,
    ''' two shipper rows give four items: name1, phone1, name2, phone2. Callers must read it in
    ''' pairs by index. It returns Nothing after an error shown in a message box, or when connect()
    ''' fails.
    ''' </summary>
    Function selectnorrarixshippers(ohid As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .Parameters.AddWithValue("pnorrarixid", ohid)
                    .CommandText = "selectnorrarixshippers"
                    .CommandType = CommandType.StoredProcedure
                    Dim shipvalue As New ArrayList
                    Dim Shiprd As MySqlDataReader = .ExecuteReader
                    While Shiprd.Read
                        shipvalue.Add(Shiprd("shippingagentname"))
                        shipvalue.Add(Shiprd("shippingagentphone"))
                    End While
                    Shiprd.Close()
                    Return shipvalue

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, Title:="Select House Shipper")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Splits the search text on spaces. Each word becomes its own LIKE group, and the
    ''' groups are joined with OR, so a row that matches any one word is returned.
    ''' </summary>
    Function searchbycontainer_status(sql As String) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    Dim qr As String = ""
                    Dim op As String = ""
                    Dim cols As String = ""
                    ' The inner loop joins several columns with OR inside one group. This list has
                    ' a single column, so each word adds one LIKE clause.
                    Dim colarray As String() = {"productcontainer_status"}
                    ' Extra spaces are dropped. Only a blank search yields an empty word, which
                    ' becomes the pattern "%%" and matches every non-NULL status.
                    Dim words As String() = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    ' n keeps rising across every word and column, so each bound parameter gets a
                    ' unique name such as @word0 or @word1.
                    Dim n As Integer = 0
                    For Each word As String In words
                        ' qr is empty for the first word and ") or (" afterwards. As a result, the
                        ' separators appear only between groups.
                        cols += qr
                        op = ""
                        For Each col As String In colarray
                            cols += op
                            cols += col & " like @word" & n
                            ' The word goes in as a parameter value wrapped in %…%, so only the
                            ' fixed column name enters the SQL text.
                            .Parameters.AddWithValue("@word" & n, "%" & word & "%")
                            n += 1
                            op = " or "

                        Next
                        qr = ") or ("
                    Next
                    ' Worked example: "red box" gives "((productcontainer_status like @word0) or
                    ' (productcontainer_status like @word1))", with @word0 = "%red%" and @word1 =
                    ' "%box%". The implicit join on s.id = p.norrarixid returns one row per
                    ' matching status row, so a norrarix with several matching statuses appears
                    ' more than once.
                    cols = "select s.id AS id, s.norrarixId AS norrarixid, s.consignee AS consignee, s.oceanmaster AS oceanmaster, s.trackingstatus AS trackingstatus, s.dateofunstuffing AS dateofunstuffing from norrarix AS s, productcontainer_status AS p where s.id=p.norrarixid and ((" + cols + "))"
                    .CommandText = cols
                    .CommandType = CommandType.Text
                    Dim bls As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    While dr.Read
                        ' Only NorraRixId is read from each row. The rest of the object is
                        ' placeholders.
                        Dim bl As New norrarix(dr("NorraRixId"), Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)

                        ' Duplicate ids from the join are added as separate objects. No
                        ' de-duplication is done.
                        bls.Add(bl)
                    End While
                    dr.Close()
                    Return bls

                End With
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()

        End Try
        ' The Catch block is empty, so any error ends here and returns Nothing with no message,
        ' unlike the other reading methods.
        Return Nothing
    End Function

    ''' <summary>
    ''' Sends this instance's norrarixid and trackingstatus to updatetrackingstatus. True only means
    ''' ExecuteNonQuery finished without an exception, because the affected-row count is ignored.
    ''' False comes from a caught exception. If connect() is False, the function falls through and
    ''' returns Boolean's default value, False.
    ''' </summary>
    Function UpdateStatus() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .Parameters.AddWithValue("pnorrarixid", norrarixid)
                    .Parameters.AddWithValue("peventstatus", trackingstatus)
                    .CommandText = "updatetrackingstatus"
                    .CommandType = CommandType.StoredProcedure
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Writes DateDocReceived for this norrarixid. True and False have the same meaning as in
    ''' UpdateStatus.
    ''' </summary>
    Function UpdateDateDocsReceived() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandText = "updateDateDocsReceived"
                    .CommandType = CommandType.StoredProcedure
                    ' The date goes in exactly as held in DateDocReceived. No conversion or check
                    ' for Date.MinValue is made here.
                    .Parameters.AddWithValue("pDateDocReceived", DateDocReceived)
                    .Parameters.AddWithValue("pnorrarixid", norrarixid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Writes only ClientBLReference for this norrarixid. editnorrarix sends the same field as
    ''' pClientBLReference along with the full edit. The return value behaves as in UpdateStatus.
    ''' </summary>
    Function UpdateBLReferenceNo() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandText = "UpdateBLReferenceNo"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pBLReferenceNo", ClientBLReference)
                    .Parameters.AddWithValue("pnorrarixid", norrarixid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Clears a container through updateClearedContainer1 and also records the acting user and
    ''' PlaceOfDelivery. If user is Nothing, reading user.userid throws inside Try and the method
    ''' returns False.
    ''' </summary>
    Function UpdateDateCleared() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandText = "updateClearedContainer1"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pDateCleared", DateCleared)
                    .Parameters.AddWithValue("pnorrarixid", norrarixid)
                    .Parameters.AddWithValue("pUserID", user.userid)
                    .Parameters.AddWithValue("pPlaceOfDelivery", PlaceOfDelivery)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Unlike the instance-based editors, this takes the house id and agent id as arguments and
    ''' does not read any field of this object.
    ''' </summary>
    Function edithouseshipper(hseid As Integer, agntid As Integer) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "updatehouseshipper"
                    .Parameters.AddWithValue("phouseid", hseid)
                    .Parameters.AddWithValue("pagentid", agntid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returns False, because the success and error paths both
        ' return earlier.
        Return False
    End Function
    ''' <summary>
    ''' Full edit through editnorrarix2. consignee, oceanmaster, user and ConsignedTo must all be
    ''' set. A Nothing among them, or a Nothing billoflading, raises inside Try and the method
    ''' returns False.
    ''' </summary>
    Function editnorrarix() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editnorrarix2"
                    .Parameters.AddWithValue("pnorrarixid", norrarixid)
                    ' consignee.clientid is read before the call runs, so a missing consignee
                    ' fails here without reaching the database.
                    .Parameters.AddWithValue("pconsignee", consignee.clientid)
                    .Parameters.AddWithValue("pnotify", notify)
                    .Parameters.AddWithValue("poceanmasterid", oceanmaster.oceanmasterid)
                    ' ToUpper stores the bill of lading upper-cased; for example, "abc123" is
                    ' saved as "ABC123".
                    .Parameters.AddWithValue("pbilloflading", billoflading.ToUpper)
                    .Parameters.AddWithValue("ptrackingstatus", trackingstatus)
                    .Parameters.AddWithValue("pweight", weight)
                    .Parameters.AddWithValue("pvolume", volume)
                    .Parameters.AddWithValue("pnotes", notes)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pagentnotify", agentNotify)
                    .Parameters.AddWithValue("pContainerStatus", container_status)
                    .Parameters.AddWithValue("pJobDescription", JobDescription)
                    ' Incotem, ClientBLReference, PlaceOfDelivery and ConsignedTo are sent only by
                    ' this variant. editnorrarix1 sends ShowInManifest and FreightTerms instead.
                    .Parameters.AddWithValue("pIncotem", Incotem)
                    .Parameters.AddWithValue("pClientBLReference", ClientBLReference)
                    .Parameters.AddWithValue("pPlaceofdelivery", PlaceOfDelivery)
                    ' ConsignedTo is read only by this method, so a caller that leaves it Nothing
                    ' gets False here but may still succeed with editnorrarix1.
                    .Parameters.AddWithValue("pConsignedToId", ConsignedTo.clientid)
                    .ExecuteNonQuery()

                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returns False.
        Return False
    End Function
    ''' <summary>
    ''' A narrower edit that sends only consignee, ocean master, bill of lading, notes, user and
    ''' container status. consignee, oceanmaster, billoflading and user must not be Nothing, or the
    ''' method returns False.
    ''' </summary>
    Function editnorrarixWaybill() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editnorrarixWaybill"
                    .Parameters.AddWithValue("pnorrarixid", norrarixid)
                    .Parameters.AddWithValue("pconsignee", consignee.clientid)
                    .Parameters.AddWithValue("poceanmasterid", oceanmaster.oceanmasterid)
                    ' Upper-cased the same way as in editnorrarix, so both edit paths store one
                    ' form.
                    .Parameters.AddWithValue("pbilloflading", billoflading.ToUpper)
                    .Parameters.AddWithValue("pnotes", notes)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pContainerStatus", container_status)
                    .ExecuteNonQuery()

                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Saves DelayReason and DelayReasonUpdate together with the acting user's id. A Nothing user
    ''' makes it return False before anything is written.
    ''' </summary>
    Function EditDelayReason() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "EditDelayReason"
                    .Parameters.AddWithValue("pnorrarixid", norrarixid)
                    .Parameters.AddWithValue("pDelayReason", DelayReason)
                    .Parameters.AddWithValue("pDelayReasonUpdate", DelayReasonUpdate)
                    .Parameters.AddWithValue("pUserID", user.userid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Edit through editnorrarix1. It has the same required objects as editnorrarix but a
    ''' different set of optional fields.
    ''' </summary>
    Function editnorrarix1() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editnorrarix1"
                    .Parameters.AddWithValue("pnorrarixid", norrarixid)
                    .Parameters.AddWithValue("pconsignee", consignee.clientid)
                    .Parameters.AddWithValue("pnotify", notify)
                    .Parameters.AddWithValue("poceanmasterid", oceanmaster.oceanmasterid)
                    .Parameters.AddWithValue("pbilloflading", billoflading.ToUpper)
                    .Parameters.AddWithValue("ptrackingstatus", trackingstatus)
                    .Parameters.AddWithValue("pweight", weight)
                    .Parameters.AddWithValue("pvolume", volume)
                    .Parameters.AddWithValue("pnotes", notes)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pagentnotify", agentNotify)
                    .Parameters.AddWithValue("pContainerStatus", container_status)
                    ' showInManifest and FreightTerms are sent only by this variant. They are the
                    ' fields that distinguish it from editnorrarix.
                    .Parameters.AddWithValue("pShowInManifest", showInManifest)
                    .Parameters.AddWithValue("pJobDescription", JobDescription)
                    .Parameters.AddWithValue("pFreightTerms", FreightTerms)
                    .ExecuteNonQuery()

                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returns False.
        Return False
    End Function

    ''' <summary>
    ''' Lists the rows from the selectInvoiceCustomers procedure as norrarix objects. Each carries a
    ''' client id and name, a user id and a container status. Its OceanMaster holds the bill of
    ''' lading, container number, master stamp and job number. All other arguments are placeholders.
    ''' </summary>
    Public Function selectInvoiceCustomers() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInvoiceCustomers"
                    Dim houses As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    While dr.Read
                        ' None of these columns is guarded against DBNull. A NULL in any of them
                        ' is passed on to the constructors exactly as the reader returns it.
                        Dim ohs As New norrarix(dr("norrarixid"), New client(dr("clientid"), dr("clientname"), "", "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Date.MinValue, 0D), "", New OceanMaster(dr("oceanmasterid"), Date.MinValue, "", 0, dr("Billoflading"), "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, dr("containernumber"), Nothing, dr("masterstamp"), "", "", Nothing, "", Nothing, Nothing, Date.MinValue, dr("JobNumber"), "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), dr("HouseBillOfLading"), 0D, 0D, "", "", New User(dr("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Date.MinValue, False, False, dr("ContainerStatus"), Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
                        houses.Add(ohs)
                    End While
                    dr.Close()

                    Return houses

                End With
            End If
        Catch ex As Exception
            ' Errors are shown with an exclamation icon and an empty title, and then Nothing is
            ' returned.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returns False.
        Return Nothing
    End Function
End Class
