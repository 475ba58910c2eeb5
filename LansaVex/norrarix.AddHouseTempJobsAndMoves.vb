' Wraps MySQL stored procedures for house bills: creating a house under an ocean master, issuing
' and reading temporary job numbers, saving or deleting temporary jobs, flagging a house critical,
' moving it to a new status, and storing supplier invoice, UCR and shipper links. Every method
' follows one pattern: it calls connect(), runs one procedure on a fresh MySqlCommand bound to the
' shared _cn, and closes that connection and disposes the command in Finally. Exceptions raised
' inside the Try are shown in a message box and turned into Nothing or False, as is a failed
' connect(). Methods that take no id act on fields of this instance, so those must be loaded
' first.
Imports MySql.Data.MySqlClient
Partial Public Class norrarix

    ''' <summary>
    ''' Creates a house bill under the master through addnorrarixAndLog1 and returns it as the
    ''' procedure reads it back. Unlike addnorrarix1, this sends the client BL reference, incoterm
    ''' and place of delivery, and the result always has ShowInManifest set to True.
    ''' </summary>
    Public Function addnorrarix() As norrarix
        ' A fresh command per call; Finally closes _cn through cmd.Connection, so no connection
        ' stays open between calls.
        Dim cmd As New MySqlCommand
        Try
            ' If connect() returns False nothing runs, no message is shown, and the method falls
            ' through to the final Return Nothing.
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addnorrarixAndLog1"
                    ' consignee, oceanmaster, user and ConsignedTo are dereferenced while building
                    ' parameters; if any is Nothing the NullReferenceException is caught below and
                    ' the call returns Nothing after a message box.
                    .Parameters.AddWithValue("pconsignee", consignee.clientid)
                    .Parameters.AddWithValue("pnotify", notify)
                    .Parameters.AddWithValue("poceanmasterid", oceanmaster.oceanmasterid)
                    ' The house bill number is stored upper-cased, so "abc123" is sent as
                    ' "ABC123"; a Nothing billoflading throws here and ends in the Catch.
                    .Parameters.AddWithValue("pbilloflading", billoflading.ToUpper())
                    .Parameters.AddWithValue("pweight", weight)
                    .Parameters.AddWithValue("pvolume", volume)
                    .Parameters.AddWithValue("pnotes", notes)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pagentnotify", agentNotify)
                    .Parameters.AddWithValue("pContainerStatus", container_status)
                    .Parameters.AddWithValue("pJobDescription", JobDescription)
                    .Parameters.AddWithValue("pFreightTerms", FreightTerms)
                    .Parameters.AddWithValue("pClientBLReference", ClientBLReference)
                    .Parameters.AddWithValue("pIncotem", Incotem)
                    .Parameters.AddWithValue("pPlaceofdelivery", PlaceOfDelivery)
                    .Parameters.AddWithValue("pConsignedToId", ConsignedTo.clientid)
                    ' The returned row must carry every column read below; a missing column raises
                    ' an exception that the Catch turns into Nothing.
                    Dim dr As MySqlDataReader = .ExecuteReader(CommandBehavior.SingleRow)
                    ' The body returns on the first row, so the loop never repeats; dr.Close below
                    ' runs only when no row comes back, and the method then returns Nothing.
                    While dr.Read()
                        ' Only the columns read here come from the database; the nested client,
                        ' OceanMaster, containertype and User objects carry their ids (plus client
                        ' name and container number) with fixed filler in every other argument, so
                        ' their other fields do not reflect stored data. DBNull notes become "".
                        Return New norrarix(dr("norrarixid"), New client(dr("clientid"), dr("clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), dr("notify"), New OceanMaster(dr("oceanmasterid"), Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, dr("containernumber"), Nothing, Nothing, "", "", New containertype(dr("containertypeid"), "", "", ""), "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), dr("HouseBillOfLading"), dr("weight"), dr("volume"), IIf(dr("notes") Is DBNull.Value, "", dr("notes")), dr("trackingstatus"), New User(dr("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Nothing, dr("agentconsignee"), dr("agentnotify"), "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, dr("JobDescription"), Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, dr("FreightTerms"), Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                    End While

                    dr.Close()
                End With
            End If
        Catch ex As Exception
            ' The error is reported as information, with a caption naming the operation, and never
            ' rethrown.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Adding House")
            Return Nothing
        Finally
            ' Runs on every path, including the early Return inside the loop, so the connection is
            ' closed even after a row was returned.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached when connect() fails or the procedure returns no row.
        Return Nothing
    End Function
    ''' <summary>
    ''' Same as addnorrarix, but through addnorrarix2. This sends ShowInManifest and reads it
    ''' back, and maps a null JobDescription to "". It does not send the client BL reference,
    ''' incoterm or place of delivery.
    ''' </summary>
    Public Function addnorrarix1() As norrarix
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addnorrarix2"
                    .Parameters.AddWithValue("pconsignee", consignee.clientid)
                    ' ShowInManifest is sent only by this variant, and it is read back from the
                    ' row instead of being fixed to True.
                    .Parameters.AddWithValue("pShowInManifest", showInManifest)
                    .Parameters.AddWithValue("pnotify", notify)
                    .Parameters.AddWithValue("poceanmasterid", oceanmaster.oceanmasterid)
                    .Parameters.AddWithValue("pbilloflading", billoflading.ToUpper())
                    .Parameters.AddWithValue("pweight", weight)
                    .Parameters.AddWithValue("pvolume", volume)
                    .Parameters.AddWithValue("pnotes", notes)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pagentnotify", agentNotify)
                    .Parameters.AddWithValue("pContainerStatus", container_status)
                    .Parameters.AddWithValue("pJobDescription", JobDescription)
                    .Parameters.AddWithValue("pFreightTerms", FreightTerms)
                    .Parameters.AddWithValue("pConsignedToId", ConsignedTo.clientid)
                    Dim dr As MySqlDataReader = .ExecuteReader(CommandBehavior.SingleRow)
                    While dr.Read()
                        ' Same mapping as in addnorrarix, except the ShowInManifest argument comes
                        ' from the row and a DBNull JobDescription becomes "".
                        Return New norrarix(dr("norrarixid"), New client(dr("clientid"), dr("clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), dr("notify"), New OceanMaster(dr("oceanmasterid"), Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, dr("containernumber"), Nothing, Nothing, "", "", New containertype(dr("containertypeid"), "", "", ""), "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), dr("HouseBillOfLading"), dr("weight"), dr("volume"), IIf(dr("notes") Is DBNull.Value, "", dr("notes")), dr("trackingstatus"), New User(dr("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Nothing, dr("agentconsignee"), dr("agentnotify"), "", Nothing, Nothing, Nothing, Nothing, Nothing, dr("ShowInManifest"), Nothing, IIf(dr("JobDescription") Is DBNull.Value, "", dr("JobDescription")), Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, dr("FreightTerms"), Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                    End While

                    dr.Close()
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Adding House")
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached when connect() fails or no row is returned.
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs generateTemporaryDocNumber, which takes no parameters, so nothing on this instance
    ''' affects the result; returns the tempNumber column of the first row as a String, or Nothing
    ''' on a failed connect, an empty result or an error.
    ''' </summary>
    Public Function temporaryJobNumber() As String
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "generateTemporaryDocNumber"

                    Dim dr As MySqlDataReader = .ExecuteReader(CommandBehavior.SingleRow)
                    While dr.Read()
                        ' tempNumber converts implicitly to String; a DBNull value would throw and
                        ' end in the Catch.
                        Return dr("tempNumber")
                    End While

                    dr.Close()
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "temp Number")
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Reads the first row of SelectHouseStatus for this instance's oceanmaster, so oceanmaster
    ''' must be set first. The result is a norrarix with id 0 whose only read values are
    ''' TrackingStatus and HouseStatus, every other argument being a fixed default; Nothing comes
    ''' back on a failed connect, no row or an error.
    ''' </summary>
    Public Function SelectHouseStatus() As norrarix
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectHouseStatus"
                    .Parameters.AddWithValue("pOceanmasterID", oceanmaster.oceanmasterid)
                    Dim dr As MySqlDataReader = .ExecuteReader(CommandBehavior.SingleRow)
                    While dr.Read()
                        Return New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", dr("TrackingStatus"), Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, dr("HouseStatus"), "", "", "", "", Nothing)
                    End While

                    dr.Close()
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "temp Number")
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the temporaryID stored for the given house id. Because the return type is Integer,
    ''' each Return Nothing yields 0, so 0 covers a failed connect, a house with no row and a caught
    ''' error alike.
    ''' </summary>
    Public Function SelecttemporaryJobNumber(hseID As Integer) As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectTemporaryJob"
                    .Parameters.AddWithValue("phouseID", hseID)
                    Dim dr As MySqlDataReader = .ExecuteReader(CommandBehavior.SingleRow)
                    While dr.Read()
                        ' temporaryID converts implicitly to Integer; a DBNull value throws and,
                        ' after the message box, also ends as 0.
                        Return dr("temporaryID")
                    End While

                    dr.Close()
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "temp Number")
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Acts on the house id passed in, not on this object's norrarixid.
    ''' </summary>
    Public Function saveTempJob(ByVal hseid As Integer) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "saveTempJob"
                    .Parameters.AddWithValue("phouseid", hseid)
                    ' True only means ExecuteNonQuery finished; the affected row count is ignored,
                    ' so an id matching no house still returns True.
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Adding Temp Job")
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Uses this object's norrarixid, so it must be loaded first. True means the procedure ran
    ''' without error.
    ''' </summary>
    Public Function MakeCritical() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addCriticalJobs"
                    ' An instance whose norrarixid was never loaded sends its default value as is.
                    .Parameters.AddWithValue("pNorrarixID", norrarixid)
                    ' As with saveTempJob, the affected row count is not checked.
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Adding Temp Job")
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Runs MoveShipmentToNewPlace for this instance's norrarixid with the new and old status, the
    ''' user id passed in (not user.userid) and termlRelDate. Returns True once the procedure
    ''' completes and False on a failed connect or an error.
    ''' </summary>
    Public Function MoveHouse(ByVal nwStatus As String, olStatus As String, usrID As Integer, Optional termlRelDate As Date = Nothing) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "MoveShipmentToNewPlace"
                    .Parameters.AddWithValue("pHouseID", norrarixid)
                    .Parameters.AddWithValue("pNew", nwStatus)
                    .Parameters.AddWithValue("pOld", olStatus)
                    .Parameters.AddWithValue("puserID", usrID)
                    ' When termlRelDate is omitted, its Nothing default is Date.MinValue, and that
                    ' value, not SQL NULL, is what the procedure receives.
                    .Parameters.AddWithValue("pTermRelDate", termlRelDate)
                    .ExecuteNonQuery()

                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Moving Shipment")
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Runs MoveShipmentToNewPlaceConso for this instance's norrarixid with only the new status;
    ''' unlike MoveHouse, no old status, user id or date is sent.
    ''' </summary>
    Public Function MoveHouseConso(ByVal nwStatus As String) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "MoveShipmentToNewPlaceConso"
                    .Parameters.AddWithValue("pHouseID", norrarixid)
                    .Parameters.AddWithValue("pNew", nwStatus)
                    .ExecuteNonQuery()

                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Moving Shipment")
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Sends this object's SupplierInvoice and UCR for its norrarixid; both must be set before
    ''' the call.
    ''' </summary>
    Public Function AddHouseSupplierInvoiceUCR() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddHouseSupplierInvoiceUCR"
                    ' The house id comes from this instance, unlike saveTempJob and DeleteTempJob,
                    ' which take it as an argument.
                    .Parameters.AddWithValue("phouseid", norrarixid)
                    .Parameters.AddWithValue("pSupplierInvoice", SupplierInvoice)
                    .Parameters.AddWithValue("pUCR", UCR)
                    ' True means the procedure ran; the affected row count is not checked.
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Adding Temp Job")
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Runs DeleteTempJob for the house id passed in, ignoring this instance's norrarixid, and
    ''' returns True once the command completes, whatever rows it touched.
    ''' </summary>
    Public Function DeleteTempJob(ByVal hseid As Integer) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "DeleteTempJob"
                    .Parameters.AddWithValue("phouseid", hseid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Adding Temp Job")
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Links the agent id to the house id through addhouseshipper; both ids come from the caller,
    ''' not from this instance. Failures show an "Adding House" message and return False.
    ''' </summary>
    Public Function addnorrarixshipper(ByVal hseid As Integer, agntid As Integer) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addhouseshipper"
                    .Parameters.AddWithValue("phouseid", hseid)
                    .Parameters.AddWithValue("pagentid", agntid)
                    ' True follows any completed call, even one that matched no house or agent.
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Adding House")
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
End Class
