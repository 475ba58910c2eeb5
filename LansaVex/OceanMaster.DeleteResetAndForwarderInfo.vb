' Runs MySQL stored procedures and one view query for an OceanMaster instance, keyed on the
' instance's oceanmasterid or on its forwarding agent's shippingagentid. Each method follows the
' same cycle: connect() must return True, the command is bound to the shared _cn connection and
' executed, and then the Finally block closes the connection and disposes the command, so _cn is
' closed again once any call ends. Exceptions raised inside the Try are caught, shown in a message
' box and turned into 0 or Nothing. The two shipping-info methods return twelve counts that
' callers must read by position, in a fixed index order.
Imports MailKit.Net.Smtp
Imports MimeKit
Imports MySql.Data.MySqlClient

Partial Public Class OceanMaster

    ''' <summary>
    ''' Returns 1 whenever the procedure runs without an exception, however many rows it affected,
    ''' and 0 on an exception. If connect() returns False, no Return statement runs and the function
    ''' yields Integer's default of 0, so callers cannot tell a failed connection from an error.
    ''' </summary>
    Public Function deleteoceanmaster() As Integer
        Dim lcmd As New MySqlCommand
        Try
            If connect() Then
                With lcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteoceanmaster"
                    ' The parameter name has to match the procedure's own parameter name, because
                    ' MySQL binds stored procedure arguments by name.
                    .Parameters.AddWithValue("poceanmasterid", oceanmasterid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            ' Connection is only assigned after connect() succeeds, so if connect() fails or
            ' throws first it is still Nothing and the close is skipped. This block runs after the
            ' Return value has been captured, so the caller still gets 1 or 0.
            If lcmd.Connection IsNot Nothing Then lcmd.Connection.Close()
            lcmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Uses the same return convention as deleteoceanmaster (1 on success, 0 on an exception or a
    ''' failed connect). Note that the procedure here names its key pmasterid, not poceanmasterid.
    ''' </summary>
    Public Function resetmastertracking() As Integer
        Dim lcmd As New MySqlCommand
        Try
            If connect() Then
                With lcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ResetMasterTrack"
                    .Parameters.AddWithValue("pmasterid", oceanmasterid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If lcmd.Connection IsNot Nothing Then lcmd.Connection.Close()
            lcmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Asks the procedure for shipment and container counts for the current forwarding agent
    ''' between the two dates. If forwardingagent is Nothing, reading shippingagentid throws inside
    ''' the Try, so the error is shown and Nothing is returned.
    ''' </summary>
    Public Function forwarderinfo(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList
        Dim lcmd As New MySqlCommand
        Try
            If connect() Then
                With lcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "forwardingagentinfo"
                    .Parameters.AddWithValue("pforwarderid", forwardingagent.shippingagentid)
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    ' Each output slot has to be declared, with its direction set, before
                    ' ExecuteNonQuery. The procedure writes into these MEDIUMINT-typed parameters,
                    ' and their Values are only filled once execution finishes.
                    .Parameters.Add("pshipment", MySqlDbType.Int24)
                    .Parameters("pshipment").Direction = ParameterDirection.Output
                    .Parameters.Add("pcontainers", MySqlDbType.Int24)
                    .Parameters("pcontainers").Direction = ParameterDirection.Output
                    .Parameters.Add("pshipmentTransit", MySqlDbType.Int24)
                    .Parameters("pshipmentTransit").Direction = ParameterDirection.Output
                    .Parameters.Add("pcontainersTransit", MySqlDbType.Int24)
                    .Parameters("pcontainersTransit").Direction = ParameterDirection.Output
                    .Parameters.Add("pshipmentImport", MySqlDbType.Int24)
                    .Parameters("pshipmentImport").Direction = ParameterDirection.Output
                    .Parameters.Add("pcontainersImport", MySqlDbType.Int24)
                    .Parameters("pcontainersImport").Direction = ParameterDirection.Output
                    .Parameters.Add("pshipmentExport", MySqlDbType.Int24)
                    .Parameters("pshipmentExport").Direction = ParameterDirection.Output
                    .Parameters.Add("pcontainersExport", MySqlDbType.Int24)
                    .Parameters("pcontainersExport").Direction = ParameterDirection.Output
                    .Parameters.Add("pshipmentTransitImport", MySqlDbType.Int24)
                    .Parameters("pshipmentTransitImport").Direction = ParameterDirection.Output
                    .Parameters.Add("pcontainersTransitImport", MySqlDbType.Int24)
                    .Parameters("pcontainersTransitImport").Direction = ParameterDirection.Output
                    .Parameters.Add("pshipmentTransitExport", MySqlDbType.Int24)
                    .Parameters("pshipmentTransitExport").Direction = ParameterDirection.Output
                    .Parameters.Add("pcontainersTransitExport", MySqlDbType.Int24)
                    .Parameters("pcontainersTransitExport").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    ' The list order differs from the declaration order above. Indexes are 0
                    ' shipment, 1 containers, 2 shipmentTransit, 3 containersTransit, 4
                    ' shipmentImport, 5 shipmentExport, 6 containersImport, 7 containersExport,
                    ' and 8 to 11 are the transit import/export shipment and container pairs. For
                    ' example, a caller wanting import containers must read index 6, not 5.
                    Dim larrInfo As New ArrayList
                    With larrInfo
                        ' A DBNull output, such as one left unset by the procedure, becomes a
                        ' boxed Integer 0. Any other value is stored as the provider returned it,
                        ' so elements are Objects and callers should convert them before doing
                        ' arithmetic.
                        .Add(IIf(lcmd.Parameters("pshipment").Value Is DBNull.Value, 0, lcmd.Parameters("pshipment").Value))
                        .Add(IIf(lcmd.Parameters("pcontainers").Value Is DBNull.Value, 0, lcmd.Parameters("pcontainers").Value))
                        .Add(IIf(lcmd.Parameters("pshipmentTransit").Value Is DBNull.Value, 0, lcmd.Parameters("pshipmentTransit").Value))
                        .Add(IIf(lcmd.Parameters("pcontainersTransit").Value Is DBNull.Value, 0, lcmd.Parameters("pcontainersTransit").Value))
                        .Add(IIf(lcmd.Parameters("pshipmentImport").Value Is DBNull.Value, 0, lcmd.Parameters("pshipmentImport").Value))
                        .Add(IIf(lcmd.Parameters("pshipmentExport").Value Is DBNull.Value, 0, lcmd.Parameters("pshipmentExport").Value))
                        .Add(IIf(lcmd.Parameters("pcontainersImport").Value Is DBNull.Value, 0, lcmd.Parameters("pcontainersImport").Value))
                        .Add(IIf(lcmd.Parameters("pcontainersExport").Value Is DBNull.Value, 0, lcmd.Parameters("pcontainersExport").Value))
                        .Add(IIf(lcmd.Parameters("pshipmentTransitImport").Value Is DBNull.Value, 0, lcmd.Parameters("pshipmentTransitImport").Value))
                        .Add(IIf(lcmd.Parameters("pcontainersTransitImport").Value Is DBNull.Value, 0, lcmd.Parameters("pcontainersTransitImport").Value))
                        .Add(IIf(lcmd.Parameters("pshipmentTransitExport").Value Is DBNull.Value, 0, lcmd.Parameters("pshipmentTransitExport").Value))
                        .Add(IIf(lcmd.Parameters("pcontainersTransitExport").Value Is DBNull.Value, 0, lcmd.Parameters("pcontainersTransitExport").Value))
                    End With

                    ' The Finally block still runs after this Return and closes the connection. By
                    ' then every output value has already been copied into the list, so closing
                    ' does not affect the result.
                    Return larrInfo
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If lcmd.Connection IsNot Nothing Then lcmd.Connection.Close()
            lcmd.Dispose()
        End Try
        ' Reached only when connect() returns False, because every other path returns from inside
        ' the Try or the Catch.
        Return Nothing
    End Function

    ''' <summary>
    ''' Collects the same twelve counts as forwarderinfo, over all agents, with no forwarder
    ''' parameter. The list uses the identical index layout, so a caller can compare an agent's
    ''' figures with the totals index by index.
    ''' </summary>
    Public Function AllAgentsShippingInfo(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList
        Dim lcmd As New MySqlCommand
        Try
            If connect() Then
                With lcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "allagentshippinginfo"
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .Parameters.Add("pshipment", MySqlDbType.Int24)
                    .Parameters("pshipment").Direction = ParameterDirection.Output
                    .Parameters.Add("pcontainers", MySqlDbType.Int24)
                    .Parameters("pcontainers").Direction = ParameterDirection.Output
                    .Parameters.Add("pshipmentTransit", MySqlDbType.Int24)
                    .Parameters("pshipmentTransit").Direction = ParameterDirection.Output
                    .Parameters.Add("pcontainersTransit", MySqlDbType.Int24)
                    .Parameters("pcontainersTransit").Direction = ParameterDirection.Output
                    .Parameters.Add("pshipmentImport", MySqlDbType.Int24)
                    .Parameters("pshipmentImport").Direction = ParameterDirection.Output
                    .Parameters.Add("pcontainersImport", MySqlDbType.Int24)
                    .Parameters("pcontainersImport").Direction = ParameterDirection.Output
                    .Parameters.Add("pshipmentExport", MySqlDbType.Int24)
                    .Parameters("pshipmentExport").Direction = ParameterDirection.Output
                    .Parameters.Add("pcontainersExport", MySqlDbType.Int24)
                    .Parameters("pcontainersExport").Direction = ParameterDirection.Output
                    .Parameters.Add("pshipmentTransitImport", MySqlDbType.Int24)
                    .Parameters("pshipmentTransitImport").Direction = ParameterDirection.Output
                    .Parameters.Add("pcontainersTransitImport", MySqlDbType.Int24)
                    .Parameters("pcontainersTransitImport").Direction = ParameterDirection.Output
                    .Parameters.Add("pshipmentTransitExport", MySqlDbType.Int24)
                    .Parameters("pshipmentTransitExport").Direction = ParameterDirection.Output
                    .Parameters.Add("pcontainersTransitExport", MySqlDbType.Int24)
                    .Parameters("pcontainersTransitExport").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    Dim larrInfo As New ArrayList
                    With larrInfo
                        .Add(IIf(lcmd.Parameters("pshipment").Value Is DBNull.Value, 0, lcmd.Parameters("pshipment").Value))
                        .Add(IIf(lcmd.Parameters("pcontainers").Value Is DBNull.Value, 0, lcmd.Parameters("pcontainers").Value))
                        .Add(IIf(lcmd.Parameters("pshipmentTransit").Value Is DBNull.Value, 0, lcmd.Parameters("pshipmentTransit").Value))
                        .Add(IIf(lcmd.Parameters("pcontainersTransit").Value Is DBNull.Value, 0, lcmd.Parameters("pcontainersTransit").Value))
                        .Add(IIf(lcmd.Parameters("pshipmentImport").Value Is DBNull.Value, 0, lcmd.Parameters("pshipmentImport").Value))
                        .Add(IIf(lcmd.Parameters("pshipmentExport").Value Is DBNull.Value, 0, lcmd.Parameters("pshipmentExport").Value))
                        .Add(IIf(lcmd.Parameters("pcontainersImport").Value Is DBNull.Value, 0, lcmd.Parameters("pcontainersImport").Value))
                        .Add(IIf(lcmd.Parameters("pcontainersExport").Value Is DBNull.Value, 0, lcmd.Parameters("pcontainersExport").Value))
                        .Add(IIf(lcmd.Parameters("pshipmentTransitImport").Value Is DBNull.Value, 0, lcmd.Parameters("pshipmentTransitImport").Value))
                        .Add(IIf(lcmd.Parameters("pcontainersTransitImport").Value Is DBNull.Value, 0, lcmd.Parameters("pcontainersTransitImport").Value))
                        .Add(IIf(lcmd.Parameters("pshipmentTransitExport").Value Is DBNull.Value, 0, lcmd.Parameters("pshipmentTransitExport").Value))
                        .Add(IIf(lcmd.Parameters("pcontainersTransitExport").Value Is DBNull.Value, 0, lcmd.Parameters("pcontainersTransitExport").Value))
                    End With

                    Return larrInfo
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If lcmd.Connection IsNot Nothing Then lcmd.Connection.Close()
            lcmd.Dispose()
        End Try
        Return Nothing
    End Function

    Public Async Function selectmasterByMasterIDObj() As Task(Of OceanMaster)
        Dim lcmd As New MySqlCommand
        Try
            If connect() Then
                With lcmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' The id is sent as a parameter, not concatenated into the SQL text, so the
                    ' view is filtered on an exact value.
                    .CommandText = "select * from vwselectmaster where oceanmasterid = @poceanmasterid"
                    .Parameters.AddWithValue("@poceanmasterid", oceanmasterid)
                    ' Awaiting the reader means the Finally block only runs after the asynchronous
                    ' query and the row handling have completed.
                    Dim sdr As MySqlDataReader = Await .ExecuteReaderAsync

                    Dim lobjOcean As OceanMaster
                    While sdr.Read
                        ' Only OceanMasterId, NoOfUnits and BillOfLading come from the row. Every
                        ' other constructor argument is a fixed value, including the status text
                        ' "Expected" and the trailing 7, so the returned object carries just these
                        ' three stored fields.
                        lobjOcean = New OceanMaster(sdr("OceanMasterId"), Nothing, "",
                                                   sdr("NoOfUnits"), sdr("BillOfLading"), "", Nothing, Nothing, Nothing, Nothing, Nothing,
                                                   0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "",
                                                   Nothing, Nothing, Nothing, "", "", "", Nothing, "", "",
                                                   0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)

                        ' Returns on the first row, so at most one matching row is used even if
                        ' the view yields several.
                        Return lobjOcean
                    End While
                    ' This line runs only when no row matched; the method then falls through and
                    ' returns Nothing.
                    sdr.Close()
                End With
            End If
        Catch ex As Exception
            ' The Catch has no Return, so after the message the method continues past the Finally
            ' and returns Nothing, the same as when no row is found.
            MsgBox(ex.Message)
        Finally
            If lcmd.Connection IsNot Nothing Then lcmd.Connection.Close()
            lcmd.Dispose()
        End Try
        ' Callers get Nothing for a failed connect, an exception or a missing id alike, so they
        ' must check for Nothing before using the result.
        Return Nothing
    End Function

End Class
